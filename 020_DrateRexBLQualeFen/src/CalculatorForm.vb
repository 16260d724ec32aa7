''' <summary>
''' Lets a caller edit a number on a calculator control: the caller sets Amount before showing the
''' form, and on load Amount is shown on the control. OK stores the control's value back into
''' Amount, and Cancel sets Canceled, so the caller checks Canceled before using Amount.
''' </summary>
Public Class CalculatorForm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    Private _bCanceled As Boolean = False
    ''' <summary>
    ''' Serves as both the starting value shown on load and the result read after OK.
    ''' </summary>
    Private _nAmount As Double = 0

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Property Canceled() As Boolean
        Get
            Return _bCanceled
        End Get
        Set(ByVal value As Boolean)
            _bCanceled = value
        End Set
    End Property
    Public Property Amount() As Double
        Get
            Return _nAmount
        End Get
        Set(ByVal value As Double)
            _nAmount = value
        End Set
    End Property
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Converts the control's text to Double; Amount changes only on OK.
        _nAmount = CType(oCalc.Text, Double)
        _bCanceled = False
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        _bCanceled = True
        Me.Close()
    End Sub

    Private Sub CalculatorForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Double is implicitly converted to text for display.
        Me.oCalc.Text = _nAmount
    End Sub
End Class
