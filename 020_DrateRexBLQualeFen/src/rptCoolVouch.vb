''' <summary>
''' The cooling voucher of an application: the application key and the head of household's SSN,
''' name, address and phone, which the caller sets before Run.
''' </summary>
Public Class rptCoolVouch
    Inherits DrateRex.BL.ZennoLio.PlainReport

    ''' <summary>
    ''' The header boxes are kept in fields so the properties below read and write the same TextBox
    ''' objects that HeaderField made; Run prints whatever they hold at that moment.
    ''' </summary>
    Friend txtAppKey As DataDynamics.ActiveReports.TextBox
    Friend txtSSN As DataDynamics.ActiveReports.TextBox
    Friend txtName As DataDynamics.ActiveReports.TextBox
    Friend txtAddress As DataDynamics.ActiveReports.TextBox
    Friend txtPhone As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Each HeaderField call makes one header box with its field name and caption, and each
    ''' property below is bound to exactly one of them.
    ''' </summary>
    Public Sub New()
        MyBase.New("Cooling Voucher")
        txtAppKey = HeaderField("txtAppKey", "Application Key")
        txtSSN = HeaderField("txtSSN", "SSN")
        txtName = HeaderField("txtName", "Name")
        txtAddress = HeaderField("txtAddress", "Address")
        txtPhone = HeaderField("txtPhone", "Phone")
    End Sub

    ''' <summary>
    ''' Unlike the string properties, AppKey keeps the number in Value and converts it back with
    ''' CInt, so setting 1234 and then reading returns 1234.
    ''' </summary>
    Public Property AppKey() As Integer
        Get
            Return CInt(txtAppKey.Value)
        End Get
        Set(ByVal Value As Integer)
            txtAppKey.Value = Value
        End Set
    End Property

    ''' <summary>
    ''' The string properties pass straight through to Text with no trimming or checks, so the
    ''' getter returns exactly what was last set.
    ''' </summary>
    Public Property SSN() As String
        Get
            Return txtSSN.Text
        End Get
        Set(ByVal Value As String)
            txtSSN.Text = Value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return txtName.Text
        End Get
        Set(ByVal Value As String)
            txtName.Text = Value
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

    Public Property Phone() As String
        Get
            Return txtPhone.Text
        End Get
        Set(ByVal Value As String)
            txtPhone.Text = Value
        End Set
    End Property

End Class
