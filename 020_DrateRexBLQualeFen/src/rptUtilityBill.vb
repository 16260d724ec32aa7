''' <summary>
''' The utility bill sheet of an application: the application date, the head of household and the
''' names the heating and electric claims bill to, which the caller sets before Run.
''' </summary>
Public Class rptUtilityBill
    Inherits DrateRex.BL.ZennoLio.PlainReport

    ''' <summary>
    ''' The header boxes are kept in fields so the properties below write into the same TextBox
    ''' objects that the report prints.
    ''' </summary>
    Friend txtApplicationDate As DataDynamics.ActiveReports.TextBox
    Friend txtHOH As DataDynamics.ActiveReports.TextBox
    Friend txtBillToHeat As DataDynamics.ActiveReports.TextBox
    Friend txtBillToElec As DataDynamics.ActiveReports.TextBox

    Public Sub New()
        MyBase.New("Utility Bill")
        txtApplicationDate = HeaderField("txtApplicationDate", "Application Date")
        ' The "d" format is set right after the box is made, so a Date stored through
        ' ApplicationDate prints as a short date with no time.
        txtApplicationDate.OutputFormat = "d"
        txtHOH = HeaderField("txtHOH", "Head of Household")
        txtBillToHeat = HeaderField("txtBillToHeat", "Heating Bill To")
        txtBillToElec = HeaderField("txtBillToElec", "Electric Bill To")
    End Sub

    ''' <summary>
    ''' The date is kept as a Date in Value and read back with CDate, so a time set with it survives
    ''' in the getter even though the printout drops it.
    ''' </summary>
    Public Property ApplicationDate() As Date
        Get
            Return CDate(txtApplicationDate.Value)
        End Get
        Set(ByVal Value As Date)
            txtApplicationDate.Value = Value
        End Set
    End Property

    ''' <summary>
    ''' The string properties pass straight through to Text unchanged.
    ''' </summary>
    Public Property HOH() As String
        Get
            Return txtHOH.Text
        End Get
        Set(ByVal Value As String)
            txtHOH.Text = Value
        End Set
    End Property

    Public Property BillToHeat() As String
        Get
            Return txtBillToHeat.Text
        End Get
        Set(ByVal Value As String)
            txtBillToHeat.Text = Value
        End Set
    End Property

    Public Property BillToElec() As String
        Get
            Return txtBillToElec.Text
        End Get
        Set(ByVal Value As String)
            txtBillToElec.Text = Value
        End Set
    End Property

End Class
