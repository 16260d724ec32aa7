Partial Class CalculatorForm

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents oCalc As Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim UltraCalculatorButton3 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(24)
        Dim UltraCalculatorButton4 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(25)
        Dim UltraCalculatorButton5 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(26)
        Dim UltraCalculatorButton6 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(27)
        Dim UltraCalculatorButton7 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(28)
        Dim UltraCalculatorButton8 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(29)
        Dim UltraCalculatorButton9 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(30)
        Dim UltraCalculatorButton10 As Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton = New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton(31)
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.oCalc = New Infragistics.Win.UltraWinEditors.UltraWinCalc.UltraCalculator
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(192, 186)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(96, 24)
        Me.cmdCancel.TabIndex = 27
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(96, 186)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(96, 24)
        Me.cmdOK.TabIndex = 28
        Me.cmdOK.Text = "OK"
        '
        'oCalc
        '
        UltraCalculatorButton3.Key = "C1"
        UltraCalculatorButton3.KeyCodeAlternateValue = 0
        UltraCalculatorButton3.KeyCodeValue = 65648
        UltraCalculatorButton3.Text = "OK"
        UltraCalculatorButton4.Key = "C2"
        UltraCalculatorButton4.KeyCodeAlternateValue = 0
        UltraCalculatorButton4.KeyCodeValue = 27
        UltraCalculatorButton4.Text = "Cancel"
        UltraCalculatorButton5.Key = "C3"
        UltraCalculatorButton5.KeyCodeAlternateValue = 0
        UltraCalculatorButton5.KeyCodeValue = 126
        UltraCalculatorButton5.Visible = False
        UltraCalculatorButton6.Key = "C4"
        UltraCalculatorButton6.KeyCodeAlternateValue = 0
        UltraCalculatorButton6.KeyCodeValue = 127
        UltraCalculatorButton6.Visible = False
        UltraCalculatorButton7.Key = "C5"
        UltraCalculatorButton7.KeyCodeAlternateValue = 0
        UltraCalculatorButton7.KeyCodeValue = 124
        UltraCalculatorButton7.Visible = False
        UltraCalculatorButton8.Key = "C6"
        UltraCalculatorButton8.KeyCodeAlternateValue = 0
        UltraCalculatorButton8.KeyCodeValue = 125
        UltraCalculatorButton8.Visible = False
        UltraCalculatorButton9.Key = "C7"
        UltraCalculatorButton9.KeyCodeAlternateValue = 0
        UltraCalculatorButton9.KeyCodeValue = 126
        UltraCalculatorButton9.Visible = False
        UltraCalculatorButton10.Key = "C8"
        UltraCalculatorButton10.KeyCodeAlternateValue = 0
        UltraCalculatorButton10.KeyCodeValue = 127
        UltraCalculatorButton10.Visible = False
        Me.oCalc.Buttons.AddRange(New Infragistics.Win.UltraWinEditors.UltraWinCalc.CalculatorButton() {UltraCalculatorButton3, UltraCalculatorButton4, UltraCalculatorButton5, UltraCalculatorButton6, UltraCalculatorButton7, UltraCalculatorButton8, UltraCalculatorButton9, UltraCalculatorButton10})
        Me.oCalc.Dock = System.Windows.Forms.DockStyle.Top
        Me.oCalc.Location = New System.Drawing.Point(0, 0)
        Me.oCalc.Name = "oCalc"
        Me.oCalc.Size = New System.Drawing.Size(292, 184)
        Me.oCalc.TabIndex = 26
        Me.oCalc.Text = "0."
        '
        'CalculatorForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 214)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.oCalc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CalculatorForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Annual Income Calculator"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
