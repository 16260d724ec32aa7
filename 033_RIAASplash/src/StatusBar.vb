''' <summary>
''' The progress window of a long job (application update in DLLDownload, data download in
''' DataDownload): a description and a bar that advances one step per finished item.
''' </summary>
Public Class StatusBar

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property StatusDescription() As String
        Get
            Return lblDescription.Text
        End Get
        Set(ByVal Value As String)
            lblDescription.Text = Value
            lblDescription.Refresh()
        End Set
    End Property

    Public Property StatusMaxValue() As Integer
        Get
            Return pbStatus.Maximum
        End Get
        Set(ByVal Value As Integer)
            pbStatus.Maximum = Value
        End Set
    End Property

    Public Sub IncrementStatusBar()
        If pbStatus.Value < pbStatus.Maximum Then pbStatus.Value += 1
        Me.Refresh()
    End Sub

End Class
