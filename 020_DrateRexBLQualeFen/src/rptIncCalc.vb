''' <summary>
''' The income calculator sheet: one line per income detail of the household (member, income type,
''' description, amount, how often, period, payments and line total), under the head of household,
''' the address and the application date, which the caller sets before Run.
''' </summary>
Public Class rptIncCalc
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Friend txtHOH As DataDynamics.ActiveReports.TextBox
    Friend txtAddress As DataDynamics.ActiveReports.TextBox
    Friend txtApplicationDate As DataDynamics.ActiveReports.TextBox

    Public Sub New(ByVal dvIncomeDetails As DataView)
        MyBase.New("Income Calculation")
        txtHOH = HeaderField("txtHOH", "Head of Household")
        txtAddress = HeaderField("txtAddress", "Address")
        txtApplicationDate = HeaderField("txtApplicationDate", "Application Date")
        txtApplicationDate.OutputFormat = "d"
        DetailField("FullName", "Member", 1.4!)
        DetailField("IncomeTypeAbbrev", "Type", 0.5!)
        DetailField("IncomeDesc", "Description", 1.2!)
        DetailField("IncomeAmount", "Amount", 0.8!, "c")
        DetailField("PayCount", "Paid", 0.4!)
        DetailField("FrequencyDesc", "Per", 0.6!)
        DetailField("StartDate", "From", 0.8!, "d")
        DetailField("EndDate", "To", 0.8!, "d")
        DetailField("PayPeriodCount", "Payments", 0.4!)
        DetailField("IncomeLineTotal", "Total", 0.8!, "c")
        Me.DataSource = dvIncomeDetails
    End Sub

    Public Property HOH() As String
        Get
            Return txtHOH.Text
        End Get
        Set(ByVal Value As String)
            txtHOH.Text = Value
        End Set
    End Property

    Public Property Address() As String
        Get
            Return txtAddress.Text
        End Get
        Set(ByVal Value As String)
            txtAddress.Text = Value
        End Set
    End Property

    Public Property ApplicationDate() As Date
        Get
            Return CDate(txtApplicationDate.Value)
        End Get
        Set(ByVal Value As Date)
            txtApplicationDate.Value = Value
        End Set
    End Property

End Class
