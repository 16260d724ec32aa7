Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DrateRex.BL.QualeFen.BL
Imports DrateRex.SYS

Partial Public Class rptEAPApplicationLetterReport
    Inherits ActiveReport


    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptEAPApplicationLetterReport))
        Me.txtVetMember6.Left = 4.25!
        Me.txtVetMember6.Name = "txtVetMember6"
        Me.txtVetMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember6.Top = 2.5625!
        Me.txtVetMember6.Width = 0.25!
        '
        'txtIncomeCodeMember6
        '
        Me.txtIncomeCodeMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember6.CanGrow = False
        Me.txtIncomeCodeMember6.Height = 0.1875!
        Me.txtIncomeCodeMember6.Left = 4.5!
        Me.txtIncomeCodeMember6.Name = "txtIncomeCodeMember6"
        Me.txtIncomeCodeMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember6.Top = 2.5625!
        Me.txtIncomeCodeMember6.Width = 0.625!
        '
        'txtAnnualIncMember6
        '
        Me.txtAnnualIncMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember6.CanGrow = False
        Me.txtAnnualIncMember6.Height = 0.1875!
        Me.txtAnnualIncMember6.Left = 5.125!
        Me.txtAnnualIncMember6.Name = "txtAnnualIncMember6"
        Me.txtAnnualIncMember6.OutputFormat = resources.GetString("txtAnnualIncMember6.OutputFormat")
        Me.txtAnnualIncMember6.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember6.Top = 2.5625!
        Me.txtAnnualIncMember6.Width = 0.6875!
        '
        'txtRaceMember6
        '
        Me.txtRaceMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember6.CanGrow = False
        Me.txtRaceMember6.Height = 0.1875!
        Me.txtRaceMember6.Left = 6.25!
        Me.txtRaceMember6.Name = "txtRaceMember6"
        Me.txtRaceMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember6.Top = 2.5625!
        Me.txtRaceMember6.Width = 0.375!
        '
        'txtHHMember7
        '
        Me.txtHHMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember7.CanGrow = False
        Me.txtHHMember7.Height = 0.1875!
        Me.txtHHMember7.Left = 0.1875!
        Me.txtHHMember7.Name = "txtHHMember7"
        Me.txtHHMember7.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember7.Top = 2.75!
        Me.txtHHMember7.Width = 1.5!
        '
        'lbl7
        '
        Me.lbl7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Height = 0.1875!
        Me.lbl7.HyperLink = Nothing
        Me.lbl7.Left = 0.0625!
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical" & _
            "-align: bottom"
        Me.lbl7.Text = "7"
        Me.lbl7.Top = 2.75!
        Me.lbl7.Width = 0.125!
        '
        'txtSexMembers7
        '
        Me.txtSexMembers7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers7.CanGrow = False
        Me.txtSexMembers7.Height = 0.1875!
        Me.txtSexMembers7.Left = 1.6875!
        Me.txtSexMembers7.Name = "txtSexMembers7"
        Me.txtSexMembers7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers7.Top = 2.75!
        Me.txtSexMembers7.Width = 0.25!
        '
        'txtAgeMember7
        '
        Me.txtAgeMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember7.CanGrow = False
        Me.txtAgeMember7.Height = 0.1875!
        Me.txtAgeMember7.Left = 2.6875!
        Me.txtAgeMember7.Name = "txtAgeMember7"
        Me.txtAgeMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember7.Top = 2.75!
        Me.txtAgeMember7.Width = 0.25!
        '
        'txtDOBMember7
        '
        Me.txtDOBMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember7.CanGrow = False
        Me.txtDOBMember7.Height = 0.1875!
        Me.txtDOBMember7.Left = 1.9375!
        Me.txtDOBMember7.Name = "txtDOBMember7"
        Me.txtDOBMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember7.Top = 2.75!
        Me.txtDOBMember7.Width = 0.75!
        '
        'txtEducationMember7
        '
        Me.txtEducationMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember7.CanGrow = False
        Me.txtEducationMember7.Height = 0.1875!
        Me.txtEducationMember7.Left = 2.9375!
        Me.txtEducationMember7.Name = "txtEducationMember7"
        Me.txtEducationMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember7.Top = 2.75!
        Me.txtEducationMember7.Width = 0.25!
        '
        'txtDisMember7
        '
        Me.txtDisMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember7.CanGrow = False
        Me.txtDisMember7.Height = 0.1875!
        Me.txtDisMember7.Left = 3.1875!
        Me.txtDisMember7.Name = "txtDisMember7"
        Me.txtDisMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember7.Top = 2.75!
        Me.txtDisMember7.Width = 0.25!
        '
        'txtSSNMember7
        '
        Me.txtSSNMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember7.CanGrow = False
        Me.txtSSNMember7.Height = 0.1875!
        Me.txtSSNMember7.Left = 3.4375!
        Me.txtSSNMember7.Name = "txtSSNMember7"
        Me.txtSSNMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember7.Top = 2.75!
        Me.txtSSNMember7.Width = 0.8125!
        '
        'txtVetMember7
        '
        Me.txtVetMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember7.CanGrow = False
        Me.txtVetMember7.Height = 0.1875!
        Me.txtVetMember7.Left = 4.25!
        Me.txtVetMember7.Name = "txtVetMember7"
        Me.txtVetMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember7.Top = 2.75!
        Me.txtVetMember7.Width = 0.25!
        '
        'txtIncomeCodeMember7
        '
        Me.txtIncomeCodeMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember7.CanGrow = False
        Me.txtIncomeCodeMember7.Height = 0.1875!
        Me.txtIncomeCodeMember7.Left = 4.5!
        Me.txtIncomeCodeMember7.Name = "txtIncomeCodeMember7"
        Me.txtIncomeCodeMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember7.Top = 2.75!
        Me.txtIncomeCodeMember7.Width = 0.625!
        '
        'txtAnnualIncMember7
        '
        Me.txtAnnualIncMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember7.CanGrow = False
        Me.txtAnnualIncMember7.Height = 0.1875!
        Me.txtAnnualIncMember7.Left = 5.125!
        Me.txtAnnualIncMember7.Name = "txtAnnualIncMember7"
        Me.txtAnnualIncMember7.OutputFormat = resources.GetString("txtAnnualIncMember7.OutputFormat")
        Me.txtAnnualIncMember7.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember7.Top = 2.75!
        Me.txtAnnualIncMember7.Width = 0.6875!
        '
        'txtRaceMember7
        '
        Me.txtRaceMember7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember7.CanGrow = False
        Me.txtRaceMember7.Height = 0.1875!
        Me.txtRaceMember7.Left = 6.25!
        Me.txtRaceMember7.Name = "txtRaceMember7"
        Me.txtRaceMember7.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember7.Top = 2.75!
        Me.txtRaceMember7.Width = 0.375!
        '
        'txtHHMember8
        '
        Me.txtHHMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember8.CanGrow = False
        Me.txtHHMember8.Height = 0.1875!
        Me.txtHHMember8.Left = 0.1875!
        Me.txtHHMember8.Name = "txtHHMember8"
        Me.txtHHMember8.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember8.Top = 2.9375!
        Me.txtHHMember8.Width = 1.5!
        '
        'lbl8
        '
        Me.lbl8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Height = 0.1875!
        Me.lbl8.HyperLink = Nothing
        Me.lbl8.Left = 0.0625!
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical" & _
            "-align: bottom"
        Me.lbl8.Text = "8"
        Me.lbl8.Top = 2.9375!
        Me.lbl8.Width = 0.125!
        '
        'txtSexMembers8
        '
        Me.txtSexMembers8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers8.CanGrow = False
        Me.txtSexMembers8.Height = 0.1875!
        Me.txtSexMembers8.Left = 1.6875!
        Me.txtSexMembers8.Name = "txtSexMembers8"
        Me.txtSexMembers8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers8.Top = 2.9375!
        Me.txtSexMembers8.Width = 0.25!
        '
        'txtAgeMember8
        '
        Me.txtAgeMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAgeMember8.CanGrow = False
        Me.txtAgeMember8.Height = 0.1875!
        Me.txtAgeMember8.Left = 2.6875!
        Me.txtAgeMember8.Name = "txtAgeMember8"
        Me.txtAgeMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtAgeMember8.Top = 2.9375!
        Me.txtAgeMember8.Width = 0.25!
        '
        'txtDOBMember8
        '
        Me.txtDOBMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember8.CanGrow = False
        Me.txtDOBMember8.Height = 0.1875!
        Me.txtDOBMember8.Left = 1.9375!
        Me.txtDOBMember8.Name = "txtDOBMember8"
        Me.txtDOBMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember8.Top = 2.9375!
        Me.txtDOBMember8.Width = 0.75!
        '
        'txtEducationMember8
        '
        Me.txtEducationMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember8.CanGrow = False
        Me.txtEducationMember8.Height = 0.1875!
        Me.txtEducationMember8.Left = 2.9375!
        Me.txtEducationMember8.Name = "txtEducationMember8"
        Me.txtEducationMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember8.Top = 2.9375!
        Me.txtEducationMember8.Width = 0.25!
        '
        'txtDisMember8
        '
        Me.txtDisMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember8.CanGrow = False
        Me.txtDisMember8.Height = 0.1875!
        Me.txtDisMember8.Left = 3.1875!
        Me.txtDisMember8.Name = "txtDisMember8"
        Me.txtDisMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember8.Top = 2.9375!
        Me.txtDisMember8.Width = 0.25!
        '
        'txtSSNMember8
        '
        Me.txtSSNMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember8.CanGrow = False
        Me.txtSSNMember8.Height = 0.1875!
        Me.txtSSNMember8.Left = 3.4375!
        Me.txtSSNMember8.Name = "txtSSNMember8"
        Me.txtSSNMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember8.Top = 2.9375!
        Me.txtSSNMember8.Width = 0.8125!
        '
        'txtVetMember8
        '
        Me.txtVetMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember8.CanGrow = False
        Me.txtVetMember8.Height = 0.1875!
        Me.txtVetMember8.Left = 4.25!
        Me.txtVetMember8.Name = "txtVetMember8"
        Me.txtVetMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember8.Top = 2.9375!
        Me.txtVetMember8.Width = 0.25!
        '
        'txtIncomeCodeMember8
        '
        Me.txtIncomeCodeMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtIncomeCodeMember8.CanGrow = False
        Me.txtIncomeCodeMember8.Height = 0.1875!
        Me.txtIncomeCodeMember8.Left = 4.5!
        Me.txtIncomeCodeMember8.Name = "txtIncomeCodeMember8"
        Me.txtIncomeCodeMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtIncomeCodeMember8.Top = 2.9375!
        Me.txtIncomeCodeMember8.Width = 0.625!
        '
        'txtAnnualIncMember8
        '
        Me.txtAnnualIncMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAnnualIncMember8.CanGrow = False
        Me.txtAnnualIncMember8.Height = 0.1875!
        Me.txtAnnualIncMember8.Left = 5.125!
        Me.txtAnnualIncMember8.Name = "txtAnnualIncMember8"
        Me.txtAnnualIncMember8.OutputFormat = resources.GetString("txtAnnualIncMember8.OutputFormat")
        Me.txtAnnualIncMember8.Style = "ddo-char-set: 1; text-align: right; font-size: 8pt"
        Me.txtAnnualIncMember8.Top = 2.9375!
        Me.txtAnnualIncMember8.Width = 0.6875!
        '
        'txtRaceMember8
        '
        Me.txtRaceMember8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember8.CanGrow = False
        Me.txtRaceMember8.Height = 0.1875!
        Me.txtRaceMember8.Left = 6.25!
        Me.txtRaceMember8.Name = "txtRaceMember8"
        Me.txtRaceMember8.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember8.Top = 2.9375!
        Me.txtRaceMember8.Width = 0.375!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.875!
        Me.Shape3.Left = 0.0625!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 3.4375!
        Me.Shape3.Width = 2.875!
        '
        'lblIncomeCodes
        '
        Me.lblIncomeCodes.Height = 0.125!
        Me.lblIncomeCodes.HyperLink = Nothing
        Me.lblIncomeCodes.Left = 0.125!
        Me.lblIncomeCodes.Name = "lblIncomeCodes"
        Me.lblIncomeCodes.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblIncomeCodes.Text = "INCOME CODES"
        Me.lblIncomeCodes.Top = 3.5!
        Me.lblIncomeCodes.Width = 0.875!
        '
        'lblVeteransBenefit
        '
        Me.lblVeteransBenefit.Height = 0.125!
        Me.lblVeteransBenefit.HyperLink = Nothing
        Me.lblVeteransBenefit.Left = 1.8125!
        Me.lblVeteransBenefit.Name = "lblVeteransBenefit"
        Me.lblVeteransBenefit.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblVeteransBenefit.Text = "F.  Veteran's Benefits"
        Me.lblVeteransBenefit.Top = 3.5!
        Me.lblVeteransBenefit.Width = 0.875!
        '
        'lblEmployment
        '
        Me.lblEmployment.Height = 0.125!
        Me.lblEmployment.HyperLink = Nothing
        Me.lblEmployment.Left = 0.125!
        Me.lblEmployment.Name = "lblEmployment"
        Me.lblEmployment.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblEmployment.Text = "A.  Employment Earnings"
        Me.lblEmployment.Top = 3.625!
        Me.lblEmployment.Width = 1.25!
        '
        'Label4
        '
        Me.Label4.Height = 0.125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.125!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label4.Text = "B.  Social Security"
        Me.Label4.Top = 3.75!
        Me.Label4.Width = 1.25!
        '
        'Label5
        '
        Me.Label5.Height = 0.125!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.125!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label5.Text = "C.  Temp. Assist Needy Families (TANF)"
        Me.Label5.Top = 3.875!
        Me.Label5.Width = 1.5625!
        '
        'Label6
        '
        Me.Label6.Height = 0.125!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.125!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label6.Text = "D.  Unemployment Comp"
        Me.Label6.Top = 4.0!
        Me.Label6.Width = 1.5625!
        '
        'Label7
        '
        Me.Label7.Height = 0.125!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.125!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label7.Text = "E.  Suppl. Sec Inc. (SSI)"
        Me.Label7.Top = 4.125!
        Me.Label7.Width = 1.5625!
        '
        'Label8
        '
        Me.Label8.Height = 0.125!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.8125!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label8.Text = "G.  Pension / Retirement"
        Me.Label8.Top = 3.625!
        Me.Label8.Width = 1.125!
        '
        'Label9
        '
        Me.Label9.Height = 0.125!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.8125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label9.Text = "H.  Child Support"
        Me.Label9.Top = 3.75!
        Me.Label9.Width = 1.125!
        '
        'lblInterest
        '
        Me.lblInterest.Height = 0.125!
        Me.lblInterest.HyperLink = Nothing
        Me.lblInterest.Left = 1.8125!
        Me.lblInterest.Name = "lblInterest"
        Me.lblInterest.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblInterest.Text = "I.  Interest / Dividends"
        Me.lblInterest.Top = 3.875!
        Me.lblInterest.Width = 1.125!
        '
        'lblSelfEmployment
        '
        Me.lblSelfEmployment.Height = 0.125!
        Me.lblSelfEmployment.HyperLink = Nothing
        Me.lblSelfEmployment.Left = 1.8125!
        Me.lblSelfEmployment.Name = "lblSelfEmployment"
        Me.lblSelfEmployment.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSelfEmployment.Text = "J.  Self Employment Income"
        Me.lblSelfEmployment.Top = 4.0!
        Me.lblSelfEmployment.Width = 1.125!
        '
        'lblOtherIncome
        '
        Me.lblOtherIncome.Height = 0.125!
        Me.lblOtherIncome.HyperLink = Nothing
        Me.lblOtherIncome.Left = 1.8125!
        Me.lblOtherIncome.Name = "lblOtherIncome"
        Me.lblOtherIncome.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblOtherIncome.Text = "K.  Other:"
        Me.lblOtherIncome.Top = 4.125!
        Me.lblOtherIncome.Width = 1.125!
        '
        'txtTotalIncome
        '
        Me.txtTotalIncome.CanGrow = False
        Me.txtTotalIncome.Height = 0.1875!
        Me.txtTotalIncome.Left = 5.375!
        Me.txtTotalIncome.Name = "txtTotalIncome"
        Me.txtTotalIncome.OutputFormat = resources.GetString("txtTotalIncome.OutputFormat")
        Me.txtTotalIncome.Style = "ddo-char-set: 1; text-align: right; font-size: 7pt"
        Me.txtTotalIncome.Top = 3.1875!
        Me.txtTotalIncome.Width = 0.6875!
        '
        'lblTotalIncome
        '
        Me.lblTotalIncome.Height = 0.1875!
        Me.lblTotalIncome.HyperLink = Nothing
        Me.lblTotalIncome.Left = 4.125!
        Me.lblTotalIncome.Name = "lblTotalIncome"
        Me.lblTotalIncome.Style = "ddo-char-set: 1; font-weight: normal; font-size: 7pt"
        Me.lblTotalIncome.Text = "TOTAL ANNUAL INCOME"
        Me.lblTotalIncome.Top = 3.1875!
        Me.lblTotalIncome.Width = 1.1875!
        '
        'Shape5
        '
        Me.Shape5.Height = 0.5625!
        Me.Shape5.Left = 6.875!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = 9.999999!
        Me.Shape5.Top = 0.0!
        Me.Shape5.Width = 0.875!
        '
        'lblTANF
        '
        Me.lblTANF.Height = 0.1875!
        Me.lblTANF.HyperLink = Nothing
        Me.lblTANF.Left = 6.9375!
        Me.lblTANF.Name = "lblTANF"
        Me.lblTANF.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblTANF.Text = "TANF"
        Me.lblTANF.Top = 0.0625!
        Me.lblTANF.Width = 0.4375!
        '
        'lblTANFCurrent
        '
        Me.lblTANFCurrent.Height = 0.125!
        Me.lblTANFCurrent.HyperLink = Nothing
        Me.lblTANFCurrent.Left = 7.0625!
        Me.lblTANFCurrent.Name = "lblTANFCurrent"
        Me.lblTANFCurrent.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblTANFCurrent.Text = "TANF (current)"
        Me.lblTANFCurrent.Top = 0.25!
        Me.lblTANFCurrent.Width = 0.625!
        '
        'lblNonTANF
        '
        Me.lblNonTANF.Height = 0.125!
        Me.lblNonTANF.HyperLink = Nothing
        Me.lblNonTANF.Left = 7.0625!
        Me.lblNonTANF.Name = "lblNonTANF"
        Me.lblNonTANF.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblNonTANF.Text = "Non-TANF"
        Me.lblNonTANF.Top = 0.375!
        Me.lblNonTANF.Width = 0.4375!
        '
        'lblNonTANFX
        '
        Me.lblNonTANFX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonTANFX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonTANFX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonTANFX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonTANFX.Height = 0.125!
        Me.lblNonTANFX.HyperLink = Nothing
        Me.lblNonTANFX.Left = 6.9375!
        Me.lblNonTANFX.Name = "lblNonTANFX"
        Me.lblNonTANFX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblNonTANFX.Text = ""
        Me.lblNonTANFX.Top = 0.375!
        Me.lblNonTANFX.Width = 0.125!
        '
        'Shape6
        '
        Me.Shape6.Height = 1.125!
        Me.Shape6.Left = 6.875!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = 9.999999!
        Me.Shape6.Top = 0.5625!
        Me.Shape6.Width = 0.875!
        '
        'lblDwelling
        '
        Me.lblDwelling.Height = 0.1875!
        Me.lblDwelling.HyperLink = Nothing
        Me.lblDwelling.Left = 6.9375!
        Me.lblDwelling.Name = "lblDwelling"
        Me.lblDwelling.Style = "ddo-char-set: 1; text-decoration: underline; font-weight: bold; font-size: 6pt"
        Me.lblDwelling.Text = "Dwelling (check 2)"
        Me.lblDwelling.Top = 0.5625!
        Me.lblDwelling.Width = 0.8125!
        '
        'Shape7
        '
        Me.Shape7.Height = 1.125!
        Me.Shape7.Left = 6.875!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = 9.999999!
        Me.Shape7.Top = 1.6875!
        Me.Shape7.Width = 0.875!
        '
        'Shape8
        '
        Me.Shape8.Height = 1.1875!
        Me.Shape8.Left = 6.875!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = 9.999999!
        Me.Shape8.Top = 2.8125!
        Me.Shape8.Width = 0.875!
        '
        'lblHousing
        '
        Me.lblHousing.Height = 0.1875!
        Me.lblHousing.HyperLink = Nothing
        Me.lblHousing.Left = 6.9375!
        Me.lblHousing.Name = "lblHousing"
        Me.lblHousing.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblHousing.Text = "Housing"
        Me.lblHousing.Top = 1.6875!
        Me.lblHousing.Width = 0.5625!
        '
        'lblHeatFuel
        '
        Me.lblHeatFuel.Height = 0.1875!
        Me.lblHeatFuel.HyperLink = Nothing
        Me.lblHeatFuel.Left = 6.9375!
        Me.lblHeatFuel.Name = "lblHeatFuel"
        Me.lblHeatFuel.Style = "text-decoration: underline; ddo-char-set: 1; font-weight: bold; font-size: 6pt"
        Me.lblHeatFuel.Text = "Heat Fuel"
        Me.lblHeatFuel.Top = 2.875!
        Me.lblHeatFuel.Width = 0.5625!
        '
        'lblMobileHome
        '
        Me.lblMobileHome.Height = 0.125!
        Me.lblMobileHome.HyperLink = Nothing
        Me.lblMobileHome.Left = 7.0625!
        Me.lblMobileHome.Name = "lblMobileHome"
        Me.lblMobileHome.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblMobileHome.Text = "Mobile Home"
        Me.lblMobileHome.Top = 0.75!
        Me.lblMobileHome.Width = 0.5625!
        '
        'lblSiteSingle
        '
        Me.lblSiteSingle.Height = 0.125!
        Me.lblSiteSingle.HyperLink = Nothing
        Me.lblSiteSingle.Left = 7.0625!
        Me.lblSiteSingle.Name = "lblSiteSingle"
        Me.lblSiteSingle.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSiteSingle.Text = "Site Built / Single"
        Me.lblSiteSingle.Top = 0.875!
        Me.lblSiteSingle.Width = 0.66!
        '
        'lblSiteMulti
        '
        Me.lblSiteMulti.Height = 0.125!
        Me.lblSiteMulti.HyperLink = Nothing
        Me.lblSiteMulti.Left = 7.0625!
        Me.lblSiteMulti.Name = "lblSiteMulti"
        Me.lblSiteMulti.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSiteMulti.Text = "Site Built / Multi"
        Me.lblSiteMulti.Top = 1.0!
        Me.lblSiteMulti.Width = 0.66!
        '
        'lblOwn
        '
        Me.lblOwn.Height = 0.125!
        Me.lblOwn.HyperLink = Nothing
        Me.lblOwn.Left = 7.0625!
        Me.lblOwn.Name = "lblOwn"
        Me.lblOwn.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblOwn.Text = "Own / Buying"
        Me.lblOwn.Top = 1.25!
        Me.lblOwn.Width = 0.5874999!
        '
        'lblRent
        '
        Me.lblRent.Height = 0.125!
        Me.lblRent.HyperLink = Nothing
        Me.lblRent.Left = 7.0625!
        Me.lblRent.Name = "lblRent"
        Me.lblRent.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblRent.Text = "Rent"
        Me.lblRent.Top = 1.375!
        Me.lblRent.Width = 0.5249999!
        '
        'lblElectric
        '
        Me.lblElectric.Height = 0.125!
        Me.lblElectric.HyperLink = Nothing
        Me.lblElectric.Left = 7.0625!
        Me.lblElectric.Name = "lblElectric"
        Me.lblElectric.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblElectric.Text = "Electric"
        Me.lblElectric.Top = 3.6875!
        Me.lblElectric.Width = 0.4624999!
        '
        'lblShelter
        '
        Me.lblShelter.Height = 0.125!
        Me.lblShelter.HyperLink = Nothing
        Me.lblShelter.Left = 7.0625!
        Me.lblShelter.Name = "lblShelter"
        Me.lblShelter.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblShelter.Text = "Shelter"
        Me.lblShelter.Top = 1.5!
        Me.lblShelter.Width = 0.5249999!
        '
        'lblMobileHomeX
        '
        Me.lblMobileHomeX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMobileHomeX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMobileHomeX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMobileHomeX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblMobileHomeX.Height = 0.125!
        Me.lblMobileHomeX.HyperLink = Nothing
        Me.lblMobileHomeX.Left = 6.9375!
        Me.lblMobileHomeX.Name = "lblMobileHomeX"
        Me.lblMobileHomeX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblMobileHomeX.Text = ""
        Me.lblMobileHomeX.Top = 0.75!
        Me.lblMobileHomeX.Width = 0.125!
        '
        'lblSiteSingleX
        '
        Me.lblSiteSingleX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteSingleX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteSingleX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteSingleX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteSingleX.Height = 0.125!
        Me.lblSiteSingleX.HyperLink = Nothing
        Me.lblSiteSingleX.Left = 6.9375!
        Me.lblSiteSingleX.Name = "lblSiteSingleX"
        Me.lblSiteSingleX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblSiteSingleX.Text = ""
        Me.lblSiteSingleX.Top = 0.875!
        Me.lblSiteSingleX.Width = 0.125!
        '
        'lblSiteMutliX
        '
        Me.lblSiteMutliX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteMutliX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteMutliX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteMutliX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblSiteMutliX.Height = 0.125!
        Me.lblSiteMutliX.HyperLink = Nothing
        Me.lblSiteMutliX.Left = 6.9375!
        Me.lblSiteMutliX.Name = "lblSiteMutliX"
        Me.lblSiteMutliX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblSiteMutliX.Text = ""
        Me.lblSiteMutliX.Top = 1.0!
        Me.lblSiteMutliX.Width = 0.125!
        '
        'lblOwnX
        '
        Me.lblOwnX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOwnX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOwnX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOwnX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblOwnX.Height = 0.125!
        Me.lblOwnX.HyperLink = Nothing
        Me.lblOwnX.Left = 6.9375!
        Me.lblOwnX.Name = "lblOwnX"
        Me.lblOwnX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblOwnX.Text = ""
        Me.lblOwnX.Top = 1.25!
        Me.lblOwnX.Width = 0.125!
        '
        'lblRentX
        '
        Me.lblRentX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRentX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRentX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRentX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRentX.Height = 0.125!
        Me.lblRentX.HyperLink = Nothing
        Me.lblRentX.Left = 6.9375!
        Me.lblRentX.Name = "lblRentX"
        Me.lblRentX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblRentX.Text = ""
        Me.lblRentX.Top = 1.375!
        Me.lblRentX.Width = 0.125!
        '
        'lblShelterX
        '
        Me.lblShelterX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShelterX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShelterX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShelterX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblShelterX.Height = 0.125!
        Me.lblShelterX.HyperLink = Nothing
        Me.lblShelterX.Left = 6.9375!
        Me.lblShelterX.Name = "lblShelterX"
        Me.lblShelterX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblShelterX.Text = ""
        Me.lblShelterX.Top = 1.5!
        Me.lblShelterX.Width = 0.125!
        '
        'lblNonSubX
        '
        Me.lblNonSubX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubX.Height = 0.125!
        Me.lblNonSubX.HyperLink = Nothing
        Me.lblNonSubX.Left = 6.9375!
        Me.lblNonSubX.Name = "lblNonSubX"
        Me.lblNonSubX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblNonSubX.Text = ""
        Me.lblNonSubX.Top = 1.875!
        Me.lblNonSubX.Width = 0.125!
        '
        'lblNonSub
        '
        Me.lblNonSub.Height = 0.125!
        Me.lblNonSub.HyperLink = Nothing
        Me.lblNonSub.Left = 7.0625!
        Me.lblNonSub.Name = "lblNonSub"
        Me.lblNonSub.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblNonSub.Text = "Non-Subsidized"
        Me.lblNonSub.Top = 1.875!
        Me.lblNonSub.Width = 0.6875!
        '
        'lblNonSubHeatX
        '
        Me.lblNonSubHeatX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubHeatX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubHeatX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubHeatX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblNonSubHeatX.Height = 0.125!
        Me.lblNonSubHeatX.HyperLink = Nothing
        Me.lblNonSubHeatX.Left = 6.9375!
        Me.lblNonSubHeatX.Name = "lblNonSubHeatX"
        Me.lblNonSubHeatX.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 6pt"
        Me.lblNonSubHeatX.Text = ""
        Me.lblNonSubHeatX.Top = 2.0!
        Me.lblNonSubHeatX.Width = 0.125!
        '
        'lblNonSubHeat
        '
        Me.lblNonSubHeat.Height = 0.125!
        Me.lblNonSubHeat.HyperLink = Nothing
    End Sub

End Class
