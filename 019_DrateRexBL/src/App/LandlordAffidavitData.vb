Namespace App

''' <summary>
''' Data for the landlord affidavit report: one ApplicationInformation row for the household and
''' one row per heating source and dwelling type, each flagged when it is the application's own.
''' The landlord columns are left blank for the landlord to fill in on paper.
''' </summary>
Public Class LandlordAffidavitData
    Inherits DataSet

    ''' <summary>
    ''' Each table is created with the set and added to it in New, so it can be reached through its
    ''' property and also through Tables by its name.
    ''' </summary>
    Private _oApplicationInformation As New ApplicationInformationDataTable
    Private _oHeatingSources As New HeatingSourcesDataTable
    Private _oDwellingTypes As New DwellingTypesDataTable

    Public Sub New()
        MyBase.New("LandlordAffidavitData")
        Tables.Add(_oApplicationInformation)
        Tables.Add(_oHeatingSources)
        Tables.Add(_oDwellingTypes)
    End Sub

    Public ReadOnly Property ApplicationInformation() As ApplicationInformationDataTable
        Get
            Return _oApplicationInformation
        End Get
    End Property

    Public ReadOnly Property HeatingSources() As HeatingSourcesDataTable
        Get
            Return _oHeatingSources
        End Get
    End Property

    Public ReadOnly Property DwellingTypes() As DwellingTypesDataTable
        Get
            Return _oDwellingTypes
        End Get
    End Property

    Public Class ApplicationInformationDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("ApplicationInformation")
            ' Column order matters, because AddApplicationInformationRow passes its values to
            ' Rows.Add by position. A new column must be added both here and in that call, at the
            ' same place.
            Columns.Add("HOHName", GetType(String))
            Columns.Add("Address", GetType(String))
            Columns.Add("Phone", GetType(String))
            Columns.Add("Adults", GetType(Integer))
            Columns.Add("Children", GetType(Integer))
            Columns.Add("LandlordName", GetType(String))
            Columns.Add("LandlordAddress", GetType(String))
            Columns.Add("LandlordPhone", GetType(String))
        End Sub

        Public Function AddApplicationInformationRow(ByVal HOHName As String, ByVal Address As String, ByVal Phone As String, ByVal Adults As Integer, ByVal Children As Integer, ByVal LandlordName As String, ByVal LandlordAddress As String, ByVal LandlordPhone As String) As DataRow
            ' Rows.Add with a value list fills the columns in the order New added them, so Adults
            ' and Children land in the two Integer columns.
            Return Rows.Add(HOHName, Address, Phone, Adults, Children, LandlordName, LandlordAddress, LandlordPhone)
        End Function
    End Class

    ''' <summary>
    ''' HeatingSources and DwellingTypes have the same two-column shape. Each row holds one choice
    ''' and its flag, so a report can print the whole list with the chosen entry marked.
    ''' </summary>
    Public Class HeatingSourcesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("HeatingSources")
            Columns.Add("Description", GetType(String))
            Columns.Add("IsSelected", GetType(Boolean))
        End Sub

        Public Function AddHeatingSourcesRow(ByVal Description As String, ByVal IsSelected As Boolean) As DataRow
            Return Rows.Add(Description, IsSelected)
        End Function
    End Class

    Public Class DwellingTypesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DwellingTypes")
            Columns.Add("Description", GetType(String))
            Columns.Add("IsSelected", GetType(Boolean))
        End Sub

        ''' <summary>
        ''' Returns the added row, like the other Add...Row functions, so the caller can set more
        ''' values on it.
        ''' </summary>
        Public Function AddDwellingTypesRow(ByVal Description As String, ByVal IsSelected As Boolean) As DataRow
            Return Rows.Add(Description, IsSelected)
        End Function
    End Class

End Class

End Namespace
