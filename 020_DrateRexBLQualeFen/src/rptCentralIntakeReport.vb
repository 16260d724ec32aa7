Option Explicit On

Imports ZennoLio
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports
Imports System.Text
Imports System

Partial Public Class rptCentralIntakeReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Sub InitializeComponentPart2()
        Me.Label10.Style = "ddo-char-set: 1; text-decoration: underline; font-size: 8pt"
        Me.Label10.Text = "Dwelling Type"
        Me.Label10.Top = 0.5625!
        Me.Label10.Width = 1.5!
        Me.txtDwelling.CanGrow = False
        Me.txtDwelling.Height = 0.1875!
        Me.txtDwelling.Left = 5.875!
        Me.txtDwelling.Name = "txtDwelling"
        Me.txtDwelling.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtDwelling.Top = 0.6875!
        Me.txtDwelling.Width = 1.5625!
        Me.Label11.Height = 0.125!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.875!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.Label11.Text = "Ownership"
        Me.Label11.Top = 0.25!
        Me.Label11.Width = 1.5!
        Me.txtOwnership.CanGrow = False
        Me.txtOwnership.Height = 0.1875!
        Me.txtOwnership.Left = 5.875!
        Me.txtOwnership.Name = "txtOwnership"
        Me.txtOwnership.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.txtOwnership.Top = 0.375!
        Me.txtOwnership.Width = 1.5625!
        Me.Label104.Height = 0.125!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 4.3125!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.Label104.Text = "Household within City Limits"
        Me.Label104.Top = 0.5625!
        Me.Label104.Width = 1.5!
        Me.txtHouseholdWithinCityLimits.CanGrow = False
        Me.txtHouseholdWithinCityLimits.Height = 0.1875!
        Me.txtHouseholdWithinCityLimits.Left = 4.3125!
        Me.txtHouseholdWithinCityLimits.Name = "txtHouseholdWithinCityLimits"
        Me.txtHouseholdWithinCityLimits.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.txtHouseholdWithinCityLimits.Top = 0.6875!
        Me.txtHouseholdWithinCityLimits.Width = 1.25!
        Me.lblHHMembers.Height = 0.125!
        Me.lblHHMembers.HyperLink = Nothing
        Me.lblHHMembers.Left = 0.375!
        Me.lblHHMembers.Name = "lblHHMembers"
        Me.lblHHMembers.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblHHMembers.Text = "Household Members"
        Me.lblHHMembers.Top = 0.0625!
        Me.lblHHMembers.Width = 1.3125!
        Me.txtHHMemberH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMemberH.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMemberH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMemberH.CanGrow = False
        Me.txtHHMemberH.Height = 0.1875!
        Me.txtHHMemberH.Left = 0.1875!
        Me.txtHHMemberH.Name = "txtHHMemberH"
        Me.txtHHMemberH.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMemberH.Top = 0.1875!
        Me.txtHHMemberH.Width = 1.6875!
        Me.lblH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblH.Height = 0.1875!
        Me.lblH.HyperLink = Nothing
        Me.lblH.Left = 0.0625!
        Me.lblH.Name = "lblH"
        Me.lblH.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical-" & _
            "align: bottom"
        Me.lblH.Text = "H"
        Me.lblH.Top = 0.1875!
        Me.lblH.Width = 0.125!
        Me.Label3.Height = 0.125!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.125!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.Label3.Text = "Gender"
        Me.Label3.Top = 0.0625!
        Me.Label3.Width = 0.4375!
        Me.txtSexMembers.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers.CanGrow = False
        Me.txtSexMembers.Height = 0.1875!
        Me.txtSexMembers.Left = 3.125!
        Me.txtSexMembers.Name = "txtSexMembers"
        Me.txtSexMembers.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers.Top = 0.1875!
        Me.txtSexMembers.Width = 0.5!
        Me.txtDOBMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember.CanGrow = False
        Me.txtDOBMember.Height = 0.1875!
        Me.txtDOBMember.Left = 3.625!
        Me.txtDOBMember.Name = "txtDOBMember"
        Me.txtDOBMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember.Top = 0.1875!
        Me.txtDOBMember.Width = 0.625!
        Me.Label4.Height = 0.125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.625!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.Label4.Text = "Date of Birth"
        Me.Label4.Top = 0.0625!
        Me.Label4.Width = 0.6875!
        Me.Label5.Height = 0.125!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.25!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "ddo-char-set: 1; text-align: center; font-weight: normal; font-size: 8pt"
        Me.Label5.Text = "Edu"
        Me.Label5.Top = 0.0625!
        Me.Label5.Width = 0.26!
        Me.txtEducationMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember.CanGrow = False
        Me.txtEducationMember.Height = 0.1875!
        Me.txtEducationMember.Left = 4.25!
        Me.txtEducationMember.Name = "txtEducationMember"
        Me.txtEducationMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember.Top = 0.1875!
        Me.txtEducationMember.Width = 0.25!
        Me.Label6.Height = 0.125!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.5625!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.Label6.Text = "Dis"
        Me.Label6.Top = 0.0625!
        Me.Label6.Width = 0.1975!
        Me.txtDisMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember.CanGrow = False
        Me.txtDisMember.Height = 0.1875!
        Me.txtDisMember.Left = 4.5!
        Me.txtDisMember.Name = "txtDisMember"
        Me.txtDisMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember.Top = 0.1875!
        Me.txtDisMember.Width = 0.25!
        Me.lblSSNMember.Height = 0.125!
        Me.lblSSNMember.HyperLink = Nothing
        Me.lblSSNMember.Left = 4.875!
        Me.lblSSNMember.Name = "lblSSNMember"
        Me.lblSSNMember.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.lblSSNMember.Text = "SSN"
        Me.lblSSNMember.Top = 0.0625!
        Me.lblSSNMember.Width = 0.4375!
        Me.txtSSNMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember.CanGrow = False
        Me.txtSSNMember.Height = 0.1875!
        Me.txtSSNMember.Left = 4.75!
        Me.txtSSNMember.Name = "txtSSNMember"
        Me.txtSSNMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember.Top = 0.1875!
        Me.txtSSNMember.Width = 0.8125!
        Me.txtVetMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember.CanGrow = False
        Me.txtVetMember.Height = 0.1875!
        Me.txtVetMember.Left = 5.5625!
        Me.txtVetMember.Name = "txtVetMember"
        Me.txtVetMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember.Top = 0.1875!
        Me.txtVetMember.Width = 0.25!
        Me.Label7.Height = 0.125!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.5625!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.Label7.Text = "Vet"
        Me.Label7.Top = 0.0625!
        Me.Label7.Width = 0.25!
        Me.Label8.Height = 0.125!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.5625!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "ddo-char-set: 1; font-weight: normal; font-size: 8pt"
        Me.Label8.Text = "Race"
        Me.Label8.Top = 0.0625!
        Me.Label8.Width = 0.625!
        Me.txtRaceMember.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember.CanGrow = False
        Me.txtRaceMember.Height = 0.1875!
        Me.txtRaceMember.Left = 6.5!
        Me.txtRaceMember.Name = "txtRaceMember"
        Me.txtRaceMember.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember.Top = 0.1875!
        Me.txtRaceMember.Width = 0.6875!
        Me.txtHHMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember2.CanGrow = False
        Me.txtHHMember2.Height = 0.1875!
        Me.txtHHMember2.Left = 0.1875!
        Me.txtHHMember2.Name = "txtHHMember2"
        Me.txtHHMember2.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember2.Top = 0.375!
        Me.txtHHMember2.Width = 1.6875!
        Me.lbl2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Height = 0.1875!
        Me.lbl2.HyperLink = Nothing
        Me.lbl2.Left = 0.0625!
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical-" & _
            "align: bottom"
        Me.lbl2.Text = "2"
        Me.lbl2.Top = 0.375!
        Me.lbl2.Width = 0.125!
        Me.txtSexMembers2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers2.CanGrow = False
        Me.txtSexMembers2.Height = 0.1875!
        Me.txtSexMembers2.Left = 3.125!
        Me.txtSexMembers2.Name = "txtSexMembers2"
        Me.txtSexMembers2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers2.Top = 0.375!
        Me.txtSexMembers2.Width = 0.5!
        Me.txtDOBMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember2.CanGrow = False
        Me.txtDOBMember2.Height = 0.1875!
        Me.txtDOBMember2.Left = 3.625!
        Me.txtDOBMember2.Name = "txtDOBMember2"
        Me.txtDOBMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember2.Top = 0.375!
        Me.txtDOBMember2.Width = 0.625!
        Me.txtEducationMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember2.CanGrow = False
        Me.txtEducationMember2.Height = 0.1875!
        Me.txtEducationMember2.Left = 4.25!
        Me.txtEducationMember2.Name = "txtEducationMember2"
        Me.txtEducationMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember2.Top = 0.375!
        Me.txtEducationMember2.Width = 0.25!
        Me.txtDisMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember2.CanGrow = False
        Me.txtDisMember2.Height = 0.1875!
        Me.txtDisMember2.Left = 4.5!
        Me.txtDisMember2.Name = "txtDisMember2"
        Me.txtDisMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember2.Top = 0.375!
        Me.txtDisMember2.Width = 0.25!
        Me.txtSSNMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember2.CanGrow = False
        Me.txtSSNMember2.Height = 0.1875!
        Me.txtSSNMember2.Left = 4.75!
        Me.txtSSNMember2.Name = "txtSSNMember2"
        Me.txtSSNMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember2.Top = 0.375!
        Me.txtSSNMember2.Width = 0.8125!
        Me.txtVetMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember2.CanGrow = False
        Me.txtVetMember2.Height = 0.1875!
        Me.txtVetMember2.Left = 5.5625!
        Me.txtVetMember2.Name = "txtVetMember2"
        Me.txtVetMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember2.Top = 0.375!
        Me.txtVetMember2.Width = 0.25!
        Me.txtRaceMember2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember2.CanGrow = False
        Me.txtRaceMember2.Height = 0.1875!
        Me.txtRaceMember2.Left = 6.5!
        Me.txtRaceMember2.Name = "txtRaceMember2"
        Me.txtRaceMember2.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember2.Top = 0.375!
        Me.txtRaceMember2.Width = 0.6875!
        Me.txtHHMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember3.CanGrow = False
        Me.txtHHMember3.Height = 0.1875!
        Me.txtHHMember3.Left = 0.1875!
        Me.txtHHMember3.Name = "txtHHMember3"
        Me.txtHHMember3.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember3.Top = 0.5625!
        Me.txtHHMember3.Width = 1.6875!
        Me.lbl3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl3.Height = 0.1875!
        Me.lbl3.HyperLink = Nothing
        Me.lbl3.Left = 0.0625!
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical-" & _
            "align: bottom"
        Me.lbl3.Text = "3"
        Me.lbl3.Top = 0.5625!
        Me.lbl3.Width = 0.125!
        Me.txtSexMembers3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers3.CanGrow = False
        Me.txtSexMembers3.Height = 0.1875!
        Me.txtSexMembers3.Left = 3.125!
        Me.txtSexMembers3.Name = "txtSexMembers3"
        Me.txtSexMembers3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers3.Top = 0.5625!
        Me.txtSexMembers3.Width = 0.5!
        Me.txtDOBMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember3.CanGrow = False
        Me.txtDOBMember3.Height = 0.1875!
        Me.txtDOBMember3.Left = 3.625!
        Me.txtDOBMember3.Name = "txtDOBMember3"
        Me.txtDOBMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember3.Top = 0.5625!
        Me.txtDOBMember3.Width = 0.625!
        Me.txtEducationMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember3.CanGrow = False
        Me.txtEducationMember3.Height = 0.1875!
        Me.txtEducationMember3.Left = 4.25!
        Me.txtEducationMember3.Name = "txtEducationMember3"
        Me.txtEducationMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember3.Top = 0.5625!
        Me.txtEducationMember3.Width = 0.25!
        Me.txtDisMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember3.CanGrow = False
        Me.txtDisMember3.Height = 0.1875!
        Me.txtDisMember3.Left = 4.5!
        Me.txtDisMember3.Name = "txtDisMember3"
        Me.txtDisMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember3.Top = 0.5625!
        Me.txtDisMember3.Width = 0.25!
        Me.txtSSNMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember3.CanGrow = False
        Me.txtSSNMember3.Height = 0.1875!
        Me.txtSSNMember3.Left = 4.75!
        Me.txtSSNMember3.Name = "txtSSNMember3"
        Me.txtSSNMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember3.Top = 0.5625!
        Me.txtSSNMember3.Width = 0.8125!
        Me.txtVetMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember3.CanGrow = False
        Me.txtVetMember3.Height = 0.1875!
        Me.txtVetMember3.Left = 5.5625!
        Me.txtVetMember3.Name = "txtVetMember3"
        Me.txtVetMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember3.Top = 0.5625!
        Me.txtVetMember3.Width = 0.25!
        Me.txtRaceMember3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember3.CanGrow = False
        Me.txtRaceMember3.Height = 0.1875!
        Me.txtRaceMember3.Left = 6.5!
        Me.txtRaceMember3.Name = "txtRaceMember3"
        Me.txtRaceMember3.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember3.Top = 0.5625!
        Me.txtRaceMember3.Width = 0.6875!
        Me.txtHHMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember4.CanGrow = False
        Me.txtHHMember4.Height = 0.1875!
        Me.txtHHMember4.Left = 0.1875!
        Me.txtHHMember4.Name = "txtHHMember4"
        Me.txtHHMember4.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember4.Top = 0.75!
        Me.txtHHMember4.Width = 1.6875!
        Me.lbl4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl4.Height = 0.1875!
        Me.lbl4.HyperLink = Nothing
        Me.lbl4.Left = 0.0625!
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical-" & _
            "align: bottom"
        Me.lbl4.Text = "4"
        Me.lbl4.Top = 0.75!
        Me.lbl4.Width = 0.125!
        Me.txtSexMembers4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers4.CanGrow = False
        Me.txtSexMembers4.Height = 0.1875!
        Me.txtSexMembers4.Left = 3.125!
        Me.txtSexMembers4.Name = "txtSexMembers4"
        Me.txtSexMembers4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers4.Top = 0.75!
        Me.txtSexMembers4.Width = 0.5!
        Me.txtDOBMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember4.CanGrow = False
        Me.txtDOBMember4.Height = 0.1875!
        Me.txtDOBMember4.Left = 3.625!
        Me.txtDOBMember4.Name = "txtDOBMember4"
        Me.txtDOBMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember4.Top = 0.75!
        Me.txtDOBMember4.Width = 0.625!
        Me.txtEducationMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember4.CanGrow = False
        Me.txtEducationMember4.Height = 0.1875!
        Me.txtEducationMember4.Left = 4.25!
        Me.txtEducationMember4.Name = "txtEducationMember4"
        Me.txtEducationMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember4.Top = 0.75!
        Me.txtEducationMember4.Width = 0.25!
        Me.txtDisMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember4.CanGrow = False
        Me.txtDisMember4.Height = 0.1875!
        Me.txtDisMember4.Left = 4.5!
        Me.txtDisMember4.Name = "txtDisMember4"
        Me.txtDisMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember4.Top = 0.75!
        Me.txtDisMember4.Width = 0.25!
        Me.txtSSNMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember4.CanGrow = False
        Me.txtSSNMember4.Height = 0.1875!
        Me.txtSSNMember4.Left = 4.75!
        Me.txtSSNMember4.Name = "txtSSNMember4"
        Me.txtSSNMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember4.Top = 0.75!
        Me.txtSSNMember4.Width = 0.8125!
        Me.txtVetMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember4.CanGrow = False
        Me.txtVetMember4.Height = 0.1875!
        Me.txtVetMember4.Left = 5.5625!
        Me.txtVetMember4.Name = "txtVetMember4"
        Me.txtVetMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember4.Top = 0.75!
        Me.txtVetMember4.Width = 0.25!
        Me.txtRaceMember4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember4.CanGrow = False
        Me.txtRaceMember4.Height = 0.1875!
        Me.txtRaceMember4.Left = 6.5!
        Me.txtRaceMember4.Name = "txtRaceMember4"
        Me.txtRaceMember4.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember4.Top = 0.75!
        Me.txtRaceMember4.Width = 0.6875!
        Me.txtHHMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember5.CanGrow = False
        Me.txtHHMember5.Height = 0.1875!
        Me.txtHHMember5.Left = 0.1875!
        Me.txtHHMember5.Name = "txtHHMember5"
        Me.txtHHMember5.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember5.Top = 0.9375!
        Me.txtHHMember5.Width = 1.6875!
        Me.lbl5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl5.Height = 0.1875!
        Me.lbl5.HyperLink = Nothing
        Me.lbl5.Left = 0.0625!
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical-" & _
            "align: bottom"
        Me.lbl5.Text = "5"
        Me.lbl5.Top = 0.9375!
        Me.lbl5.Width = 0.125!
        Me.txtSexMembers5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers5.CanGrow = False
        Me.txtSexMembers5.Height = 0.1875!
        Me.txtSexMembers5.Left = 3.125!
        Me.txtSexMembers5.Name = "txtSexMembers5"
        Me.txtSexMembers5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers5.Top = 0.9375!
        Me.txtSexMembers5.Width = 0.5!
        Me.txtDOBMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember5.CanGrow = False
        Me.txtDOBMember5.Height = 0.1875!
        Me.txtDOBMember5.Left = 3.625!
        Me.txtDOBMember5.Name = "txtDOBMember5"
        Me.txtDOBMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember5.Top = 0.9375!
        Me.txtDOBMember5.Width = 0.625!
        Me.txtEducationMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember5.CanGrow = False
        Me.txtEducationMember5.Height = 0.1875!
        Me.txtEducationMember5.Left = 4.25!
        Me.txtEducationMember5.Name = "txtEducationMember5"
        Me.txtEducationMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtEducationMember5.Top = 0.9375!
        Me.txtEducationMember5.Width = 0.25!
        Me.txtDisMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDisMember5.CanGrow = False
        Me.txtDisMember5.Height = 0.1875!
        Me.txtDisMember5.Left = 4.5!
        Me.txtDisMember5.Name = "txtDisMember5"
        Me.txtDisMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDisMember5.Top = 0.9375!
        Me.txtDisMember5.Width = 0.25!
        Me.txtSSNMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSSNMember5.CanGrow = False
        Me.txtSSNMember5.Height = 0.1875!
        Me.txtSSNMember5.Left = 4.75!
        Me.txtSSNMember5.Name = "txtSSNMember5"
        Me.txtSSNMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSSNMember5.Top = 0.9375!
        Me.txtSSNMember5.Width = 0.8125!
        Me.txtVetMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtVetMember5.CanGrow = False
        Me.txtVetMember5.Height = 0.1875!
        Me.txtVetMember5.Left = 5.5625!
        Me.txtVetMember5.Name = "txtVetMember5"
        Me.txtVetMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtVetMember5.Top = 0.9375!
        Me.txtVetMember5.Width = 0.25!
        Me.txtRaceMember5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRaceMember5.CanGrow = False
        Me.txtRaceMember5.Height = 0.1875!
        Me.txtRaceMember5.Left = 6.5!
        Me.txtRaceMember5.Name = "txtRaceMember5"
        Me.txtRaceMember5.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtRaceMember5.Top = 0.9375!
        Me.txtRaceMember5.Width = 0.6875!
        Me.txtHHMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHHMember6.CanGrow = False
        Me.txtHHMember6.Height = 0.1875!
        Me.txtHHMember6.Left = 0.1875!
        Me.txtHHMember6.Name = "txtHHMember6"
        Me.txtHHMember6.Style = "ddo-char-set: 1; font-size: 8pt; vertical-align: middle"
        Me.txtHHMember6.Top = 1.125!
        Me.txtHHMember6.Width = 1.6875!
        Me.lbl6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lbl6.Height = 0.1875!
        Me.lbl6.HyperLink = Nothing
        Me.lbl6.Left = 0.0625!
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Style = "ddo-char-set: 1; text-align: center; font-weight: bold; font-size: 8pt; vertical-" & _
            "align: bottom"
        Me.lbl6.Text = "6"
        Me.lbl6.Top = 1.125!
        Me.lbl6.Width = 0.125!
        Me.txtSexMembers6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSexMembers6.CanGrow = False
        Me.txtSexMembers6.Height = 0.1875!
        Me.txtSexMembers6.Left = 3.125!
        Me.txtSexMembers6.Name = "txtSexMembers6"
        Me.txtSexMembers6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtSexMembers6.Top = 1.125!
        Me.txtSexMembers6.Width = 0.5!
        Me.txtDOBMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDOBMember6.CanGrow = False
        Me.txtDOBMember6.Height = 0.1875!
        Me.txtDOBMember6.Left = 3.625!
        Me.txtDOBMember6.Name = "txtDOBMember6"
        Me.txtDOBMember6.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt"
        Me.txtDOBMember6.Top = 1.125!
        Me.txtDOBMember6.Width = 0.625!
        Me.txtEducationMember6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtEducationMember6.CanGrow = False
        Me.txtEducationMember6.Height = 0.1875!
        Me.txtEducationMember6.Left = 4.25!

    End Sub

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCentralIntakeReport))
        Me.txtAttendedWorkshop.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtAttendedWorkshop.Top = 2.625!
        Me.txtAttendedWorkshop.Width = 0.3125!
        Me.Label28.Height = 0.1875!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.9375!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label28.Text = "If yes, where?"
        Me.Label28.Top = 2.625!
        Me.Label28.Width = 0.8125!
        Me.txtWhereAttended.CanGrow = False
        Me.txtWhereAttended.Height = 0.1875!
        Me.txtWhereAttended.Left = 4.8125!
        Me.txtWhereAttended.Name = "txtWhereAttended"
        Me.txtWhereAttended.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtWhereAttended.Top = 2.625!
        Me.txtWhereAttended.Width = 2.5625!
        Me.Label29.Height = 0.1875!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.125!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label29.Text = "5.  Received utility assistance (EAP, Trustee)?"
        Me.Label29.Top = 2.8125!
        Me.Label29.Width = 2.4375!
        Me.txtReceiveUtilAssistance.CanGrow = False
        Me.txtReceiveUtilAssistance.Height = 0.1875!
        Me.txtReceiveUtilAssistance.Left = 2.625!
        Me.txtReceiveUtilAssistance.Name = "txtReceiveUtilAssistance"
        Me.txtReceiveUtilAssistance.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtReceiveUtilAssistance.Top = 2.8125!
        Me.txtReceiveUtilAssistance.Width = 0.3125!
        Me.Label30.Height = 0.1875!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 3!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label30.Text = "6.  Pay rent/ morgage each month in full and on time?"
        Me.Label30.Top = 2.8125!
        Me.Label30.Width = 2.8125!
        Me.txtPayRent.CanGrow = False
        Me.txtPayRent.Height = 0.1875!
        Me.txtPayRent.Left = 5.8125!
        Me.txtPayRent.Name = "txtPayRent"
        Me.txtPayRent.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtPayRent.Top = 2.8125!
        Me.txtPayRent.Width = 0.3125!
        Me.Label31.Height = 0.1875!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 6.125!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label31.Text = "7.  Amount"
        Me.Label31.Top = 2.8125!
        Me.Label31.Width = 0.625!
        Me.txtAmount.CanGrow = False
        Me.txtAmount.Height = 0.1875!
        Me.txtAmount.Left = 6.8125!
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.OutputFormat = resources.GetString("txtAmount.OutputFormat")
        Me.txtAmount.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtAmount.Top = 2.8125!
        Me.txtAmount.Width = 0.5625!
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.125!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 3!
        Me.Line2.Width = 7.25!
        Me.Line2.X1 = 7.375!
        Me.Line2.X2 = 0.125!
        Me.Line2.Y1 = 3!
        Me.Line2.Y2 = 3!
        Me.Label32.Height = 0.125!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0625!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.Label32.Text = "Income/Employment"
        Me.Label32.Top = 3!
        Me.Label32.Width = 1.0625!
        Me.Label33.Height = 0.1875!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.125!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label33.Text = "1.  Source of Income"
        Me.Label33.Top = 3.1875!
        Me.Label33.Width = 1.125!
        Me.txtIncome.Height = 0.1875!
        Me.txtIncome.Left = 1.25!
        Me.txtIncome.Name = "txtIncome"
        Me.txtIncome.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtIncome.Top = 3.1875!
        Me.txtIncome.Width = 1.5625!
        Me.Label34.Height = 0.1875!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 2.9375!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label34.Text = "2.  Working:"
        Me.Label34.Top = 3.1875!
        Me.Label34.Width = 0.6875!
        Me.txtWorking.Height = 0.1875!
        Me.txtWorking.Left = 3.6875!
        Me.txtWorking.Name = "txtWorking"
        Me.txtWorking.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtWorking.Top = 3.1875!
        Me.txtWorking.Width = 0.8125!
        Me.Label35.Height = 0.1875!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.625!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label35.Text = "Benefits?"
        Me.Label35.Top = 3.1875!
        Me.Label35.Width = 0.5625!
        Me.txtBenefits.Height = 0.1875!
        Me.txtBenefits.Left = 5.25!
        Me.txtBenefits.Name = "txtBenefits"
        Me.txtBenefits.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtBenefits.Top = 3.1875!
        Me.txtBenefits.Width = 0.3125!
        Me.Label36.Height = 0.1875!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 5.75!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label36.Text = "Length at job?"
        Me.Label36.Top = 3.1875!
        Me.Label36.Width = 0.8125!
        Me.txtLenJob.Height = 0.1875!
        Me.txtLenJob.Left = 6.6875!
        Me.txtLenJob.Name = "txtLenJob"
        Me.txtLenJob.OutputFormat = resources.GetString("txtLenJob.OutputFormat")
        Me.txtLenJob.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtLenJob.Top = 3.1875!
        Me.txtLenJob.Width = 0.6875!
        Me.Label37.Height = 0.1875!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.125!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label37.Text = "3.  Does income meet basic needs?"
        Me.Label37.Top = 3.375!
        Me.Label37.Width = 1.875!
        Me.txtBasicNeeds.Height = 0.1875!
        Me.txtBasicNeeds.Left = 2.0625!
        Me.txtBasicNeeds.Name = "txtBasicNeeds"
        Me.txtBasicNeeds.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtBasicNeeds.Top = 3.375!
        Me.txtBasicNeeds.Width = 0.3125!
        Me.Label38.Height = 0.1875!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 2.4375!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label38.Text = "4.  Seek Assistance with rent, utilities or food pantries?"
        Me.Label38.Top = 3.375!
        Me.Label38.Width = 2.8125!
        Me.txtSeekAssistance.Height = 0.1875!
        Me.txtSeekAssistance.Left = 5.25!
        Me.txtSeekAssistance.Name = "txtSeekAssistance"
        Me.txtSeekAssistance.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSeekAssistance.Top = 3.375!
        Me.txtSeekAssistance.Width = 0.3125!
        Me.Label39.Height = 0.1875!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 5.625!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8pt"
        Me.Label39.Text = "From:"
        Me.Label39.Top = 3.375!
        Me.Label39.Width = 0.375!
        Me.txtSeekAssistanceFrom.Height = 0.1875!
        Me.txtSeekAssistanceFrom.Left = 6.0625!
        Me.txtSeekAssistanceFrom.Name = "txtSeekAssistanceFrom"
        Me.txtSeekAssistanceFrom.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSeekAssistanceFrom.Top = 3.375!
        Me.txtSeekAssistanceFrom.Width = 1.3125!
        Me.Label40.Height = 0.1875!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.125!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label40.Text = "5.  Is a lack of available/affordable child care or transportation keeping you fro" & _
            "m getting or keeping a job?"
        Me.Label40.Top = 3.5625!
        Me.Label40.Width = 5.375!
        Me.txtLackCCTrans.Height = 0.1875!
        Me.txtLackCCTrans.Left = 5.5625!
        Me.txtLackCCTrans.Name = "txtLackCCTrans"
        Me.txtLackCCTrans.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtLackCCTrans.Top = 3.5625!
        Me.txtLackCCTrans.Width = 0.3125!
        Me.Label41.Height = 0.1875!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.125!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label41.Text = "6.  Do you have special skills that would help you in a job?"
        Me.Label41.Top = 3.75!
        Me.Label41.Width = 3!
        Me.txtSpecialSkills.Height = 0.1875!
        Me.txtSpecialSkills.Left = 3.1875!
        Me.txtSpecialSkills.Name = "txtSpecialSkills"
        Me.txtSpecialSkills.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSpecialSkills.Top = 3.75!
        Me.txtSpecialSkills.Width = 0.3125!
        Me.Label42.Height = 0.1875!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 3.5625!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label42.Text = "List:"
        Me.Label42.Top = 3.75!
        Me.Label42.Width = 0.25!
        Me.txtSpecialSkillsList.Height = 0.1875!
        Me.txtSpecialSkillsList.Left = 3.875!
        Me.txtSpecialSkillsList.Name = "txtSpecialSkillsList"
        Me.txtSpecialSkillsList.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSpecialSkillsList.Top = 3.75!
        Me.txtSpecialSkillsList.Width = 3.5!
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.125!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 3.9375!
        Me.Line3.Width = 7.25!
        Me.Line3.X1 = 7.375!
        Me.Line3.X2 = 0.125!
        Me.Line3.Y1 = 3.9375!
        Me.Line3.Y2 = 3.9375!
        Me.Label43.Height = 0.125!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.0625!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "ddo-char-set: 1; text-decoration: underline; font-size: 8pt"
        Me.Label43.Text = "Adult Education"
        Me.Label43.Top = 3.9375!
        Me.Label43.Width = 1.0625!
        Me.Label44.Height = 0.1875!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.125!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label44.Text = "1.  You have obtained:"
        Me.Label44.Top = 4.125!
        Me.Label44.Width = 1.25!
        Me.txtEducation.CanGrow = False
        Me.txtEducation.Height = 0.1875!
        Me.txtEducation.Left = 1.4375!
        Me.txtEducation.Name = "txtEducation"
        Me.txtEducation.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtEducation.Top = 4.125!
        Me.txtEducation.Width = 2.125!
        Me.Label45.Height = 0.1875!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.6875!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label45.Text = "2.  Attended technical or professional training program"
        Me.Label45.Top = 4.125!
        Me.Label45.Width = 2.8125!
        Me.txtAttendedProfessionalTraining.CanGrow = False
        Me.txtAttendedProfessionalTraining.Height = 0.1875!
        Me.txtAttendedProfessionalTraining.Left = 6.625!
        Me.txtAttendedProfessionalTraining.Name = "txtAttendedProfessionalTraining"
        Me.txtAttendedProfessionalTraining.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtAttendedProfessionalTraining.Top = 4.125!
        Me.txtAttendedProfessionalTraining.Width = 0.3125!
        Me.Label46.Height = 0.125!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.0625!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.Label46.Text = "Child Development and Education"
        Me.Label46.Top = 4.3125!
        Me.Label46.Width = 1.75!
        Me.Label47.Height = 0.1875!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.125!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label47.Text = "1.  Child(ren) attend:"
        Me.Label47.Top = 4.5!
        Me.Label47.Width = 1.125!
        Me.Label48.Height = 0.1875!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 1.3125!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label48.Text = "school"
        Me.Label48.Top = 4.5!
        Me.Label48.Width = 0.4375!
        Me.txtChildAttendSchool.CanGrow = False
        Me.txtChildAttendSchool.Height = 0.1875!
        Me.txtChildAttendSchool.Left = 1.8125!
        Me.txtChildAttendSchool.Name = "txtChildAttendSchool"
        Me.txtChildAttendSchool.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtChildAttendSchool.Top = 4.5!
        Me.txtChildAttendSchool.Width = 0.3125!
        Me.Label49.Height = 0.1875!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 2.25!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label49.Text = "day care"
        Me.Label49.Top = 4.5!
        Me.Label49.Width = 0.5!
        Me.txtChildAttendDayCare.CanGrow = False
        Me.txtChildAttendDayCare.Height = 0.1875!
        Me.txtChildAttendDayCare.Left = 2.8125!
        Me.txtChildAttendDayCare.Name = "txtChildAttendDayCare"
        Me.txtChildAttendDayCare.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtChildAttendDayCare.Top = 4.5!
        Me.txtChildAttendDayCare.Width = 0.3125!
        Me.Label50.Height = 0.1875!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 3.25!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label50.Text = "Head Start"
        Me.Label50.Top = 4.5!
        Me.Label50.Width = 0.625!
        Me.txtChildAttendHeadStart.CanGrow = False
        Me.txtChildAttendHeadStart.Height = 0.1875!
        Me.txtChildAttendHeadStart.Left = 3.9375!
        Me.txtChildAttendHeadStart.Name = "txtChildAttendHeadStart"
        Me.txtChildAttendHeadStart.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtChildAttendHeadStart.Top = 4.5!
        Me.txtChildAttendHeadStart.Width = 0.3125!
        Me.Label51.Height = 0.1875!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 4.375!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label51.Text = "school name"
        Me.Label51.Top = 4.5!
        Me.Label51.Width = 0.6875!
        Me.txtSchoolName.CanGrow = False
        Me.txtSchoolName.Height = 0.1875!
        Me.txtSchoolName.Left = 5.1875!
        Me.txtSchoolName.Name = "txtSchoolName"
        Me.txtSchoolName.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSchoolName.Top = 4.5!
        Me.txtSchoolName.Width = 2.1875!
        Me.Label52.Height = 0.1875!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.125!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label52.Text = "2.  Receive assistance for daycare/reduced books/ lunches?"
        Me.Label52.Top = 4.6875!
        Me.Label52.Width = 3.125!
        Me.txtReceiveAssistanceBooks.CanGrow = False
        Me.txtReceiveAssistanceBooks.Height = 0.1875!
        Me.txtReceiveAssistanceBooks.Left = 3.3125!
        Me.txtReceiveAssistanceBooks.Name = "txtReceiveAssistanceBooks"
        Me.txtReceiveAssistanceBooks.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtReceiveAssistanceBooks.Top = 4.6875!
        Me.txtReceiveAssistanceBooks.Width = 0.3125!
        Me.Label53.Height = 0.1875!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 3.6875!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label53.Text = "3.  How well does child(ren) do in school?"
        Me.Label53.Top = 4.6875!
        Me.Label53.Width = 2.1875!
        Me.txtChildDoInSchool.CanGrow = False
        Me.txtChildDoInSchool.Height = 0.1875!
        Me.txtChildDoInSchool.Left = 5.875!
        Me.txtChildDoInSchool.Name = "txtChildDoInSchool"
        Me.txtChildDoInSchool.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtChildDoInSchool.Top = 4.6875!
        Me.txtChildDoInSchool.Width = 1.5!
        Me.Label54.Height = 0.1875!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.125!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label54.Text = "4.  Attends School Regularly?"
        Me.Label54.Top = 4.875!
        Me.Label54.Width = 1.5625!
        Me.txtAttendsRegularly.CanGrow = False
        Me.txtAttendsRegularly.Height = 0.1875!
        Me.txtAttendsRegularly.Left = 1.6875!
        Me.txtAttendsRegularly.Name = "txtAttendsRegularly"
        Me.txtAttendsRegularly.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtAttendsRegularly.Top = 4.875!
        Me.txtAttendsRegularly.Width = 0.3125!
        Me.Label55.Height = 0.1875!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 2.0625!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label55.Text = "5.  List of Concerns:"
        Me.Label55.Top = 4.875!
        Me.Label55.Width = 1.0625!
        Me.txtConcerns.CanGrow = False
        Me.txtConcerns.Height = 0.1875!
        Me.txtConcerns.Left = 3.125!
        Me.txtConcerns.Name = "txtConcerns"
        Me.txtConcerns.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtConcerns.Top = 4.875!
        Me.txtConcerns.Width = 4.25!
        Me.Label56.Height = 0.1875!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.125!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label56.Text = "6.  Interact in positive manner with child(ren)?"
        Me.Label56.Top = 5.0625!
        Me.Label56.Width = 2.375!
        Me.txtPositiveInteraction.CanGrow = False
        Me.txtPositiveInteraction.Height = 0.1875!
        Me.txtPositiveInteraction.Left = 2.5!
        Me.txtPositiveInteraction.Name = "txtPositiveInteraction"
        Me.txtPositiveInteraction.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtPositiveInteraction.Top = 5.0625!
        Me.txtPositiveInteraction.Width = 0.3125!
        Me.Label57.Height = 0.1875!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 2.875!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label57.Text = "7.  Primary Language child speaks:"
        Me.Label57.Top = 5.0625!
        Me.Label57.Width = 1.875!
        Me.txtPrimaryLanguage.CanGrow = False
        Me.txtPrimaryLanguage.Height = 0.1875!
        Me.txtPrimaryLanguage.Left = 4.75!
        Me.txtPrimaryLanguage.Name = "txtPrimaryLanguage"
        Me.txtPrimaryLanguage.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtPrimaryLanguage.Top = 5.0625!
        Me.txtPrimaryLanguage.Width = 2.625!
        Me.Label58.Height = 0.125!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.0625!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "ddo-char-set: 1; text-decoration: underline; font-size: 8pt"
        Me.Label58.Text = "Health"
        Me.Label58.Top = 5.25!
        Me.Label58.Width = 0.5!
        Me.Label59.Height = 0.1875!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.125!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label59.Text = "Child(ren) immunizations current?"
        Me.Label59.Top = 5.4375!
        Me.Label59.Width = 1.75!
        Me.txtImmunizationsCurrent.CanGrow = False
        Me.txtImmunizationsCurrent.Height = 0.1875!
        Me.txtImmunizationsCurrent.Left = 2.125!
        Me.txtImmunizationsCurrent.Name = "txtImmunizationsCurrent"
        Me.txtImmunizationsCurrent.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtImmunizationsCurrent.Top = 5.4375!
        Me.txtImmunizationsCurrent.Width = 0.3125!
        Me.Label60.Height = 0.1875!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 2.5625!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label60.Text = "Medical Treatment is sought right away when needed"
        Me.Label60.Top = 5.4375!
        Me.Label60.Width = 2.75!
        Me.txtMedicalTreatmentSought.CanGrow = False
        Me.txtMedicalTreatmentSought.Height = 0.1875!
        Me.txtMedicalTreatmentSought.Left = 5.3125!
        Me.txtMedicalTreatmentSought.Name = "txtMedicalTreatmentSought"
        Me.txtMedicalTreatmentSought.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtMedicalTreatmentSought.Top = 5.4375!
        Me.txtMedicalTreatmentSought.Width = 0.3125!
        Me.Label61.Height = 0.1875!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.125!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label61.Text = "Child(ren) have a Primary Care Doctor"
        Me.Label61.Top = 5.625!
        Me.Label61.Width = 2!
        Me.txtChildPrimaryDoctor.CanGrow = False
        Me.txtChildPrimaryDoctor.Height = 0.1875!
        Me.txtChildPrimaryDoctor.Left = 2.125!
        Me.txtChildPrimaryDoctor.Name = "txtChildPrimaryDoctor"
        Me.txtChildPrimaryDoctor.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtChildPrimaryDoctor.Top = 5.625!
        Me.txtChildPrimaryDoctor.Width = 0.3125!
        Me.Label62.Height = 0.1875!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 2.5625!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label62.Text = "You have a Primary Care Doctor"
        Me.Label62.Top = 5.625!
        Me.Label62.Width = 2!
        Me.txtHavePrimaryDoctor.CanGrow = False
        Me.txtHavePrimaryDoctor.Height = 0.1875!
        Me.txtHavePrimaryDoctor.Left = 4.5625!
        Me.txtHavePrimaryDoctor.Name = "txtHavePrimaryDoctor"
        Me.txtHavePrimaryDoctor.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtHavePrimaryDoctor.Top = 5.625!
        Me.txtHavePrimaryDoctor.Width = 0.3125!
        Me.Label63.Height = 0.1875!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 5.1875!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label63.Text = "Use free or sliding scale fee clinics"
        Me.Label63.Top = 5.625!
        Me.Label63.Width = 1.8125!
        Me.txtSlidingFeeClinic.CanGrow = False
        Me.txtSlidingFeeClinic.Height = 0.1875!
        Me.txtSlidingFeeClinic.Left = 7!
        Me.txtSlidingFeeClinic.Name = "txtSlidingFeeClinic"
        Me.txtSlidingFeeClinic.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSlidingFeeClinic.Top = 5.625!
        Me.txtSlidingFeeClinic.Width = 0.3125!
        Me.Label64.Height = 0.1875!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 5.8125!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label64.Text = "Co-payments are paid"
        Me.Label64.Top = 5.4375!
        Me.Label64.Width = 1.1875!
        Me.txtCoPaymentsPaid.CanGrow = False
        Me.txtCoPaymentsPaid.Height = 0.1875!
        Me.txtCoPaymentsPaid.Left = 7!
        Me.txtCoPaymentsPaid.Name = "txtCoPaymentsPaid"
        Me.txtCoPaymentsPaid.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtCoPaymentsPaid.Top = 5.4375!
        Me.txtCoPaymentsPaid.Width = 0.3125!
        Me.Label65.Height = 0.1875!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.125!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label65.Text = "Can obtain medical prescriptions that have been prescribed by your doctor"
        Me.Label65.Top = 5.8125!
        Me.Label65.Width = 3.8125!
        Me.txtObtainPrescriptions.CanGrow = False
        Me.txtObtainPrescriptions.Height = 0.1875!
        Me.txtObtainPrescriptions.Left = 4.0625!
        Me.txtObtainPrescriptions.Name = "txtObtainPrescriptions"
        Me.txtObtainPrescriptions.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtObtainPrescriptions.Top = 5.8125!
        Me.txtObtainPrescriptions.Width = 0.3125!
        Me.Label66.Height = 0.125!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.0625!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.Label66.Text = "Transportation"
        Me.Label66.Top = 6!
        Me.Label66.Width = 0.875!
        Me.Label67.Height = 0.1875!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.125!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label67.Text = "Is public transportation available to you or in your area?"
        Me.Label67.Top = 6.1875!
        Me.Label67.Width = 2.875!
        Me.txtTransportationAvailable.CanGrow = False
        Me.txtTransportationAvailable.Height = 0.1875!
        Me.txtTransportationAvailable.Left = 3.0625!
        Me.txtTransportationAvailable.Name = "txtTransportationAvailable"
        Me.txtTransportationAvailable.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtTransportationAvailable.Top = 6.1875!
        Me.txtTransportationAvailable.Width = 0.3125!
        Me.Label68.Height = 0.1875!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 3.4375!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label68.Text = "Do you have a drivers license?"
        Me.Label68.Top = 6.1875!
        Me.Label68.Width = 1.625!
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.125!
        Me.Line4.LineWeight = 1!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 4.3125!
        Me.Line4.Width = 7.25!
        Me.Line4.X1 = 7.375!
        Me.Line4.X2 = 0.125!
        Me.Line4.Y1 = 4.3125!
        Me.Line4.Y2 = 4.3125!
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.125!
        Me.Line5.LineWeight = 1!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 5.25!
        Me.Line5.Width = 7.25!
        Me.Line5.X1 = 7.375!
        Me.Line5.X2 = 0.125!
        Me.Line5.Y1 = 5.25!
        Me.Line5.Y2 = 5.25!
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.0625!
        Me.Line6.LineWeight = 1!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 6!
        Me.Line6.Width = 7.25!
        Me.Line6.X1 = 7.3125!
        Me.Line6.X2 = 0.0625!
        Me.Line6.Y1 = 6!
        Me.Line6.Y2 = 6!
        Me.txtHasLicense.CanGrow = False
        Me.txtHasLicense.Height = 0.1875!
        Me.txtHasLicense.Left = 5.125!
        Me.txtHasLicense.Name = "txtHasLicense"
        Me.txtHasLicense.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtHasLicense.Top = 6.1875!
        Me.txtHasLicense.Width = 0.3125!
        Me.Label69.Height = 0.1875!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 5.75!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label69.Text = "Is it current?"
        Me.Label69.Top = 6.1875!
        Me.Label69.Width = 0.75!
        Me.txtLicenseCurrent.CanGrow = False
        Me.txtLicenseCurrent.Height = 0.1875!
        Me.txtLicenseCurrent.Left = 6.625!
        Me.txtLicenseCurrent.Name = "txtLicenseCurrent"
        Me.txtLicenseCurrent.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtLicenseCurrent.Top = 6.1875!
        Me.txtLicenseCurrent.Width = 0.3125!
        Me.Label70.Height = 0.1875!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.125!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label70.Text = "Do you drive?"
        Me.Label70.Top = 6.375!
        Me.Label70.Width = 0.75!
        Me.txtDrive.CanGrow = False
        Me.txtDrive.Height = 0.1875!
        Me.txtDrive.Left = 0.9375!
        Me.txtDrive.Name = "txtDrive"
        Me.txtDrive.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtDrive.Top = 6.375!
        Me.txtDrive.Width = 0.3125!
        Me.Label71.Height = 0.1875!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 1.375!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label71.Text = "Do you own a car?"
        Me.Label71.Top = 6.375!
        Me.Label71.Width = 1!
        Me.txtOwnsCar.CanGrow = False
        Me.txtOwnsCar.Height = 0.1875!
        Me.txtOwnsCar.Left = 2.4375!
        Me.txtOwnsCar.Name = "txtOwnsCar"
        Me.txtOwnsCar.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtOwnsCar.Top = 6.375!
        Me.txtOwnsCar.Width = 0.3125!
        Me.Label72.Height = 0.1875!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 2.9375!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label72.Text = "If so, is it reliable and safe?"
        Me.Label72.Top = 6.375!
        Me.Label72.Width = 1.4375!
        Me.txtCarReliableSafe.CanGrow = False
        Me.txtCarReliableSafe.Height = 0.1875!
        Me.txtCarReliableSafe.Left = 4.4375!
        Me.txtCarReliableSafe.Name = "txtCarReliableSafe"
        Me.txtCarReliableSafe.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtCarReliableSafe.Top = 6.375!
        Me.txtCarReliableSafe.Width = 0.3125!
        Me.Label73.Height = 0.1875!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.875!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label73.Text = "Do you have car insurance?"
        Me.Label73.Top = 6.375!
        Me.Label73.Width = 1.5625!
        Me.txtHasCarInsurance.CanGrow = False
        Me.txtHasCarInsurance.Height = 0.1875!
        Me.txtHasCarInsurance.Left = 6.625!
        Me.txtHasCarInsurance.Name = "txtHasCarInsurance"
        Me.txtHasCarInsurance.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtHasCarInsurance.Top = 6.375!
        Me.txtHasCarInsurance.Width = 0.3125!
        Me.Label74.Height = 0.1875!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.125!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label74.Text = "Is your car registered with current plates?"
        Me.Label74.Top = 6.5625!
        Me.Label74.Width = 2.1875!
        Me.txtHasCurrentPlates.CanGrow = False
        Me.txtHasCurrentPlates.Height = 0.1875!
        Me.txtHasCurrentPlates.Left = 2.4375!
        Me.txtHasCurrentPlates.Name = "txtHasCurrentPlates"
        Me.txtHasCurrentPlates.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtHasCurrentPlates.Top = 6.5625!
        Me.txtHasCurrentPlates.Width = 0.3125!
        Me.Label75.Height = 0.1875!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 2.9375!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label75.Text = "Is your car registered in your name?"
        Me.Label75.Top = 6.5625!
        Me.Label75.Width = 2.1875!
        Me.txtRegisteredInHOHName.CanGrow = False
        Me.txtRegisteredInHOHName.Height = 0.1875!
        Me.txtRegisteredInHOHName.Left = 5.25!
        Me.txtRegisteredInHOHName.Name = "txtRegisteredInHOHName"
        Me.txtRegisteredInHOHName.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtRegisteredInHOHName.Top = 6.5625!
        Me.txtRegisteredInHOHName.Width = 0.3125!
        Me.Label76.Height = 0.1875!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 9.375!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label76.Text = "Is your car registered with current plates?"
        Me.Label76.Top = 16.75!
        Me.Label76.Width = 2.1875!
        Me.TextBox1.Height = 0.1875!
        Me.TextBox1.Left = 11.6875!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "ddo-char-set: 1; font-size: 8pt"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 16.75!
        Me.TextBox1.Width = 0.3125!
        Me.Label77.Height = 0.1875!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.125!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label77.Text = "Are your transporation needs met?"
        Me.Label77.Top = 6.75!
        Me.Label77.Width = 1.875!
        Me.txtTransportationNeedsMet.CanGrow = False
        Me.txtTransportationNeedsMet.Height = 0.1875!
        Me.txtTransportationNeedsMet.Left = 2.0625!
        Me.txtTransportationNeedsMet.Name = "txtTransportationNeedsMet"
        Me.txtTransportationNeedsMet.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtTransportationNeedsMet.Top = 6.75!
        Me.txtTransportationNeedsMet.Width = 0.3125!
        Me.Label78.Height = 0.1875!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 2.4375!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label78.Text = "If no, explain:"
        Me.Label78.Top = 6.75!
        Me.Label78.Width = 0.75!
        Me.txtNeedsNotMet.CanGrow = False
        Me.txtNeedsNotMet.Height = 0.1875!
        Me.txtNeedsNotMet.Left = 3.25!
        Me.txtNeedsNotMet.Name = "txtNeedsNotMet"
        Me.txtNeedsNotMet.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtNeedsNotMet.Top = 6.75!
        Me.txtNeedsNotMet.Width = 4.125!
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.0625!
        Me.Line7.LineWeight = 1!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 6.9375!
        Me.Line7.Width = 7.25!
        Me.Line7.X1 = 7.3125!
        Me.Line7.X2 = 0.0625!
        Me.Line7.Y1 = 6.9375!
        Me.Line7.Y2 = 6.9375!
        Me.Label79.Height = 0.125!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.0625!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "ddo-char-set: 1; text-decoration: underline; font-size: 8pt"
        Me.Label79.Text = "Support Services"
        Me.Label79.Top = 6.9375!
        Me.Label79.Width = 0.875!
        Me.Label80.Height = 0.1875!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.125!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
    End Sub

    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCentralIntakeReport))
        Me.Label80.Text = "1.  Can you access necessary services in your community?"
        Me.Label80.Top = 7.0625!
        Me.Label80.Width = 3.0625!
        Me.txtAccessServices.CanGrow = False
        Me.txtAccessServices.Height = 0.1875!
        Me.txtAccessServices.Left = 3.25!
        Me.txtAccessServices.Name = "txtAccessServices"
        Me.txtAccessServices.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtAccessServices.Top = 7.0625!
        Me.txtAccessServices.Width = 0.3125!
        Me.Label81.Height = 0.1875!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 3.875!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label81.Text = "2.  Do you rely on others to access resources?"
        Me.Label81.Top = 7.0625!
        Me.Label81.Width = 2.4375!
        Me.txtRelyOnOthers.CanGrow = False
        Me.txtRelyOnOthers.Height = 0.1875!
        Me.txtRelyOnOthers.Left = 6.6875!
        Me.txtRelyOnOthers.Name = "txtRelyOnOthers"
        Me.txtRelyOnOthers.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtRelyOnOthers.Top = 7.0625!
        Me.txtRelyOnOthers.Width = 0.3125!
        Me.Label82.Height = 0.1875!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.125!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label82.Text = "3.  List of social groups actively involved in:"
        Me.Label82.Top = 7.25!
        Me.Label82.Width = 2.25!
        Me.txtSocialGroups.CanGrow = False
        Me.txtSocialGroups.Height = 0.1875!
        Me.txtSocialGroups.Left = 2.375!
        Me.txtSocialGroups.Name = "txtSocialGroups"
        Me.txtSocialGroups.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSocialGroups.Top = 7.25!
        Me.txtSocialGroups.Width = 4.9375!
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.0625!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 7.4375!
        Me.Line8.Width = 7.25!
        Me.Line8.X1 = 7.3125!
        Me.Line8.X2 = 0.0625!
        Me.Line8.Y1 = 7.4375!
        Me.Line8.Y2 = 7.4375!
        Me.Label83.Height = 0.125!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.0625!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "text-decoration: underline; ddo-char-set: 1; font-size: 8pt"
        Me.Label83.Text = "Substance Use"
        Me.Label83.Top = 7.4375!
        Me.Label83.Width = 0.875!
        Me.Label84.Height = 0.1875!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.125!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label84.Text = "1.  Have you or anyone in your family been involved in substance abuse or ever a" & _
            "ttended a recovery program?"
        Me.Label84.Top = 7.5625!
        Me.Label84.Width = 5.6875!
        Me.txtInvolvedSubstanceAbuse.CanGrow = False
        Me.txtInvolvedSubstanceAbuse.Height = 0.1875!
        Me.txtInvolvedSubstanceAbuse.Left = 5.875!
        Me.txtInvolvedSubstanceAbuse.Name = "txtInvolvedSubstanceAbuse"
        Me.txtInvolvedSubstanceAbuse.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtInvolvedSubstanceAbuse.Top = 7.5625!
        Me.txtInvolvedSubstanceAbuse.Width = 0.3125!
        Me.Label85.Height = 0.1875!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.125!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label85.Text = "2.  Have you or anyone in your family ever lost a job, not gotten a job or had le" & _
            "gal problems because of substance use?"
        Me.Label85.Top = 7.75!
        Me.Label85.Width = 6.125!
        Me.txtRecourseFromSubstanceAbuse.CanGrow = False
        Me.txtRecourseFromSubstanceAbuse.Height = 0.1875!
        Me.txtRecourseFromSubstanceAbuse.Left = 6.375!
        Me.txtRecourseFromSubstanceAbuse.Name = "txtRecourseFromSubstanceAbuse"
        Me.txtRecourseFromSubstanceAbuse.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtRecourseFromSubstanceAbuse.Top = 7.75!
        Me.txtRecourseFromSubstanceAbuse.Width = 0.3125!
        Me.Label86.Height = 0.1875!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.125!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label86.Text = "3.  Does anyone in your family use illegal drugs?"
        Me.Label86.Top = 7.9375!
        Me.Label86.Width = 2.625!
        Me.txtUseIllegalDrugs.CanGrow = False
        Me.txtUseIllegalDrugs.Height = 0.1875!
        Me.txtUseIllegalDrugs.Left = 2.8125!
        Me.txtUseIllegalDrugs.Name = "txtUseIllegalDrugs"
        Me.txtUseIllegalDrugs.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtUseIllegalDrugs.Top = 7.9375!
        Me.txtUseIllegalDrugs.Width = 0.3125!
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.0625!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 8.125!
        Me.Line9.Width = 7.25!
        Me.Line9.X1 = 7.3125!
        Me.Line9.X2 = 0.0625!
        Me.Line9.Y1 = 8.125!
        Me.Line9.Y2 = 8.125!
        Me.Label87.Height = 0.125!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0.0625!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "ddo-char-set: 1; text-decoration: underline; font-size: 8pt"
        Me.Label87.Text = "Family Relations/Domestic Violence"
        Me.Label87.Top = 8.125!
        Me.Label87.Width = 2.375!
        Me.Label88.Height = 0.1875!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 0.125!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label88.Text = "1.  Have you or anyone close to you ever experienced domestic violece or child ab" & _
            "use/neglect?"
        Me.Label88.Top = 8.25!
        Me.Label88.Width = 4.9375!
        Me.txtExperiencedNeglect.CanGrow = False
        Me.txtExperiencedNeglect.Height = 0.1875!
        Me.txtExperiencedNeglect.Left = 5.125!
        Me.txtExperiencedNeglect.Name = "txtExperiencedNeglect"
        Me.txtExperiencedNeglect.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtExperiencedNeglect.Top = 8.25!
        Me.txtExperiencedNeglect.Width = 0.3125!
        Me.Label89.Height = 0.1875!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.125!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "ddo-char-set: 1; text-decoration: none; font-size: 8.25pt"
        Me.Label89.Text = "2.  Is domestic violence or child abuse/neglect currently happening in your famil" & _
            "y or has happened in the past?"
        Me.Label89.Top = 8.4375!
        Me.Label89.Width = 5.6875!
        Me.txtNeglectAbuse.CanGrow = False
        Me.txtNeglectAbuse.Height = 0.1875!
        Me.txtNeglectAbuse.Left = 5.875!
        Me.txtNeglectAbuse.Name = "txtNeglectAbuse"
        Me.txtNeglectAbuse.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtNeglectAbuse.Top = 8.4375!
        Me.txtNeglectAbuse.Width = 0.3125!
        Me.Label90.Height = 0.1875!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.125!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label90.Text = "3.  If there has been abuse/neglect are you seeking counseling?"
        Me.Label90.Top = 8.625!
        Me.Label90.Width = 3.3125!
        Me.txtSeekCounseling.CanGrow = False
        Me.txtSeekCounseling.Height = 0.1875!
        Me.txtSeekCounseling.Left = 3.625!
        Me.txtSeekCounseling.Name = "txtSeekCounseling"
        Me.txtSeekCounseling.Style = "ddo-char-set: 1; font-weight: bold; font-size: 8pt"
        Me.txtSeekCounseling.Top = 8.625!
        Me.txtSeekCounseling.Width = 0.3125!
        Me.Line10.Height = 0!
        Me.Line10.Left = 0.125!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 8.8125!
        Me.Line10.Width = 7.25!
        Me.Line10.X1 = 7.375!
        Me.Line10.X2 = 0.125!
        Me.Line10.Y1 = 8.8125!
        Me.Line10.Y2 = 8.8125!
        Me.Shape3.Height = 0.875!
        Me.Shape3.Left = 0.875!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 0!
        Me.Shape3.Width = 2.875!
        Me.lblIncomeCodes.Height = 0.125!
        Me.lblIncomeCodes.HyperLink = Nothing
        Me.lblIncomeCodes.Left = 0.9375!
        Me.lblIncomeCodes.Name = "lblIncomeCodes"
        Me.lblIncomeCodes.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblIncomeCodes.Text = "INCOME CODES"
        Me.lblIncomeCodes.Top = 0.0625!
        Me.lblIncomeCodes.Width = 0.875!
        Me.lblVeteransBenefit.Height = 0.125!
        Me.lblVeteransBenefit.HyperLink = Nothing
        Me.lblVeteransBenefit.Left = 2.625!
        Me.lblVeteransBenefit.Name = "lblVeteransBenefit"
        Me.lblVeteransBenefit.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblVeteransBenefit.Text = "F.  Veteran's Benefits"
        Me.lblVeteransBenefit.Top = 0.0625!
        Me.lblVeteransBenefit.Width = 0.875!
        Me.lblEmployment.Height = 0.125!
        Me.lblEmployment.HyperLink = Nothing
        Me.lblEmployment.Left = 0.9375!
        Me.lblEmployment.Name = "lblEmployment"
        Me.lblEmployment.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblEmployment.Text = "A.  Employment Earnings"
        Me.lblEmployment.Top = 0.1875!
        Me.lblEmployment.Width = 1.25!
        Me.Label91.Height = 0.125!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.9375!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label91.Text = "B.  Social Security"
        Me.Label91.Top = 0.3125!
        Me.Label91.Width = 1.25!
        Me.Label92.Height = 0.125!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 0.9375!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label92.Text = "C.  Temp. Assist Needy Families (TANF)"
        Me.Label92.Top = 0.4375!
        Me.Label92.Width = 1.5625!
        Me.Label93.Height = 0.125!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.9375!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label93.Text = "D.  Unemployment Comp"
        Me.Label93.Top = 0.5625!
        Me.Label93.Width = 1.5625!
        Me.Label94.Height = 0.125!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 0.9375!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label94.Text = "E.  Suppl. Sec Inc. (SSI)"
        Me.Label94.Top = 0.6875!
        Me.Label94.Width = 1.5625!
        Me.Label95.Height = 0.125!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 2.625!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label95.Text = "G.  Pension / Retirement"
        Me.Label95.Top = 0.1875!
        Me.Label95.Width = 1.125!
        Me.Label96.Height = 0.125!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 2.625!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label96.Text = "H.  Child Support"
        Me.Label96.Top = 0.3125!
        Me.Label96.Width = 1.125!
        Me.lblInterest.Height = 0.125!
        Me.lblInterest.HyperLink = Nothing
        Me.lblInterest.Left = 2.625!
        Me.lblInterest.Name = "lblInterest"
        Me.lblInterest.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblInterest.Text = "I.  Interest / Dividends"
        Me.lblInterest.Top = 0.4375!
        Me.lblInterest.Width = 1.125!
        Me.lblSelfEmployment.Height = 0.125!
        Me.lblSelfEmployment.HyperLink = Nothing
        Me.lblSelfEmployment.Left = 2.625!
        Me.lblSelfEmployment.Name = "lblSelfEmployment"
        Me.lblSelfEmployment.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblSelfEmployment.Text = "J.  Self Employment Income"
        Me.lblSelfEmployment.Top = 0.5625!
        Me.lblSelfEmployment.Width = 1.125!
        Me.lblOtherIncome.Height = 0.125!
        Me.lblOtherIncome.HyperLink = Nothing
        Me.lblOtherIncome.Left = 2.625!
        Me.lblOtherIncome.Name = "lblOtherIncome"
        Me.lblOtherIncome.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblOtherIncome.Text = "K.  Other:"
        Me.lblOtherIncome.Top = 0.6875!
        Me.lblOtherIncome.Width = 1.125!
        Me.Shape4.Height = 0.875!
        Me.Shape4.Left = 3.75!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 0!
        Me.Shape4.Width = 2.25!
        Me.lblRaceCodes.Height = 0.125!
        Me.lblRaceCodes.HyperLink = Nothing
        Me.lblRaceCodes.Left = 3.8125!
        Me.lblRaceCodes.Name = "lblRaceCodes"
        Me.lblRaceCodes.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblRaceCodes.Text = "Race Codes"
        Me.lblRaceCodes.Top = 0.0625!
        Me.lblRaceCodes.Width = 0.6875!
        Me.lblBlack.Height = 0.125!
        Me.lblBlack.HyperLink = Nothing
        Me.lblBlack.Left = 3.8125!
        Me.lblBlack.Name = "lblBlack"
        Me.lblBlack.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblBlack.Text = "A. Black or African American"
        Me.lblBlack.Top = 0.1875!
        Me.lblBlack.Width = 1.125!
        Me.lblAsian.Height = 0.125!
        Me.lblAsian.HyperLink = Nothing
        Me.lblAsian.Left = 3.8125!
        Me.lblAsian.Name = "lblAsian"
        Me.lblAsian.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblAsian.Text = "B.  White"
        Me.lblAsian.Top = 0.3125!
        Me.lblAsian.Width = 0.6875!
        Me.lblWhite.Height = 0.1875!
        Me.lblWhite.HyperLink = Nothing
        Me.lblWhite.Left = 3.8125!
        Me.lblWhite.Name = "lblWhite"
        Me.lblWhite.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblWhite.Text = "C. Other (Asian, Native Hawaiian or other Pacific Islanders and all others)"
        Me.lblWhite.Top = 0.4375!
        Me.lblWhite.Width = 2.125!
        Me.lblHispanic.Height = 0.125!
        Me.lblHispanic.HyperLink = Nothing
        Me.lblHispanic.Left = 3.8125!
        Me.lblHispanic.Name = "lblHispanic"
        Me.lblHispanic.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.lblHispanic.Text = "D. Multi-Race (any 2 or more of the above)"
        Me.lblHispanic.Top = 0.625!
        Me.lblHispanic.Width = 2.0625!
        Me.Shape31.Height = 0.875!
        Me.Shape31.Left = 6!
        Me.Shape31.Name = "Shape31"
        Me.Shape31.RoundingRadius = 9.999999!
        Me.Shape31.Top = 0!
        Me.Shape31.Width = 1.0625!
        Me.Label99.Height = 0.125!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 6.0625!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label99.Text = "Ethnicity"
        Me.Label99.Top = 0.0625!
        Me.Label99.Width = 0.6875!
        Me.Label100.Height = 0.125!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 6.0625!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label100.Text = "A. Hispanic or Latino"
        Me.Label100.Top = 0.1875!
        Me.Label100.Width = 1.0!
        Me.Label101.Height = 0.125!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 6.0625!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label101.Text = "B. Not Hispanic or Latino"
        Me.Label101.Top = 0.3125!
        Me.Label101.Width = 1.0!
        Me.Label102.Height = 0.125!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 3.8125!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "ddo-char-set: 1; font-weight: normal; font-size: 6pt"
        Me.Label102.Text = "E.  Native American"
        Me.Label102.Top = 0.75!
        Me.Label102.Width = 1.3125!
        Me.Label103.Height = 0.1875!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.125!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "text-decoration: none; ddo-char-set: 1; font-size: 8.25pt"
        Me.Label103.Text = "Key Codes:"
        Me.Label103.Top = 0!
        Me.Label103.Width = 0.75!

        'Page settings
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.2!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.2!
        Me.PageSettings.Margins.Top = 0.2!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.510417!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                        "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: b" & _
                        "old; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                        "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.Watermark = CType(resources.GetObject("$this.Watermark"), System.Drawing.Image)
        Me.WatermarkPrintOnPages = ""
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHOHName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddressofHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneofHOH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTownship, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDwelling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOwnership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHouseholdWithinCityLimits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHHMembers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMemberH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSSNMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHHMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSexMembers8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOBMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducationMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSNMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVetMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaceMember8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHealthIns8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeatingFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeatingVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUtilitiesIncluded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodStamps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkshop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMedSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMedSelectFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReturnMedSelectInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodPantry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUtilitiesOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeatherized, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSafeSecure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendedWorkshop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWhereAttended, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceiveUtilAssistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPayRent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBenefits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLenJob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBasicNeeds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeekAssistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeekAssistanceFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLackCCTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialSkills, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialSkillsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEducation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendedProfessionalTraining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAttendSchool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAttendDayCare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAttendHeadStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSchoolName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceiveAssistanceBooks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDoInSchool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAttendsRegularly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConcerns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPositiveInteraction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryLanguage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImmunizationsCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMedicalTreatmentSought, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildPrimaryDoctor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHavePrimaryDoctor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSlidingFeeClinic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoPaymentsPaid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObtainPrescriptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransportationAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasLicense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLicenseCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOwnsCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCarReliableSafe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasCarInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasCurrentPlates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegisteredInHOHName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransportationNeedsMet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeedsNotMet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccessServices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRelyOnOthers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSocialGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvolvedSubstanceAbuse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecourseFromSubstanceAbuse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUseIllegalDrugs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExperiencedNeglect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeglectAbuse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeekCounseling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncomeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVeteransBenefit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEmployment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInterest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSelfEmployment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOtherIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRaceCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAsian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHispanic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region " Report Event Handlers "

    Private Sub InitializeComponentData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
    End Sub

    ''' <summary>
    ''' Runs each time the page header is formatted, so every page repeats the same fields from
    ''' _oApplication. The vendor load below also runs again for each page.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        Dim oMember As DrateRex.BL.App.Member
        Dim iPos As Integer

        ' The header line shows the head of household's name reversed. The member row below shows
        ' it in normal order.
        txtHOH.Value = _oApplication.HOH.FullNameReversed

        ' Prints as "Address City, ST  Zip-Zip4", with two spaces before the ZIP. The hyphen is
        ' always added, whatever Zip4 holds.
        txtAddressofHOH.Value = RTrim(_oApplication.Address) & " " & RTrim(_oApplication.City) & ", " & _
            RTrim(_oApplication.State) & "  " & RTrim(_oApplication.ZipCode) & "-" & RTrim(_oApplication.Zip4)

        ' Mid$ takes characters 4–6 and then everything from character 7 on, because a length of
        ' 11 past the end just returns the rest. The first three characters are skipped in favour
        ' of PhoneArea. A ten-character "aaapppnnnn" prints as "(" & PhoneArea & ")ppp-nnnn - " &
        ' description.
        txtPhoneofHOH.Value = "(" & _oApplication.PhoneArea & ")" & Mid$(_oApplication.PhoneNumber, 4, 3) & "-" & Mid$(_oApplication.PhoneNumber, 7, 11) & " - " & Trim$(_oApplication.PhoneDesc)

        ' The first member row uses the designer controls with no number suffix. These are not in
        ' any control array, so the head of household is written here directly and the loop below
        ' never reaches this row.
        txtHHMemberH.Value = _oApplication.HOH.FullName
        ' This lookup is by internal ID and returns a description, while Ethnicity and Race2 are
        ' looked up by key. Each field has to keep the lookup that matches the kind of value it
        ' stores.
        txtHealthIns.Value = oCodes.CodeDescByInternalID(_oApplication.HOH.InsuranceType)
        ' Only "M" and "F" are mapped. Any other gender value prints blank.
        txtSexMembers.Value = IIf(_oApplication.HOH.Gender = "M", "Male", _
            IIf(_oApplication.HOH.Gender = "F", "Female", ""))
        ' Birthdate and SSN are assigned as the member object returns them. This report adds no
        ' formatting of its own, and the loop does the same for the other rows.
        txtDOBMember.Value = _oApplication.HOH.BirthdateString
        txtEducationMember.Value = _oApplication.HOH.SchoolYears
        ' The Disabled and Veteran columns print "X" only when the flag equals True. Otherwise the
        ' cell stays empty instead of showing "No", unlike the Yes/No answers further down.
        txtDisMember.Value = IIf(_oApplication.HOH.Disabled = True, "X", "")
        txtSSNMember.Value = _oApplication.HOH.SSNFormatted
        txtVetMember.Value = IIf(_oApplication.HOH.Veteran = True, "X", "")
        ' The member loop repeats these same lookups for every other row. A change to how one
        ' head-of-household column is filled has to be made in the loop too, or the rows will
        ' disagree.
        txtEthnicity.Value = oCodes.CodeNameByKey(_oApplication.HOH.Ethnicity)
        txtRaceMember.Value = oCodes.CodeNameByKey(_oApplication.HOH.Race2)

        ' iPos is the next free member row, from 0 to 6. It only advances when a non-HOH member is
        ' written.
        iPos = 0

        ' Must run before the loop, which writes through these arrays. Slot 0 is bound to the
        ' controls ending in 2, because the first row holds the head of household.
        SetupControlArrays()

        'Right now, Max number of members is 7 on the form so if werwe reached that we just need to stop filling up the fields.
        For Each oMember In _oApplication.Members
            ' The head of household was already written to the first row above, so it is skipped
            ' here. Slots are filled in the order Members returns them.
            If oMember.IsHOH = False Then
                ' The row is iPos + 2 on the form. For example, the third non-HOH member has iPos
                ' 2, goes to txtHHMember4 and prints on the row labelled "4".
                oHHMember(iPos).Value = oMember.FullName
                oHealthIns(iPos).Value = oCodes.CodeDescByInternalID(oMember.InsuranceType)
                ' This uses the same gender mapping as the head of household, so a value such as
                ' "U" or an empty string leaves this member's gender cell blank.
                oSexMember(iPos).Value = IIf(oMember.Gender = "M", "Male", IIf(oMember.Gender = "F", "Female", ""))
                oDOBMember(iPos).Value = oMember.BirthdateString
                oEducationMember(iPos).Value = oMember.SchoolYears
                oDisMember(iPos).Value = IIf(oMember.Disabled = True, "X", "")
                oSSNMember(iPos).Value = oMember.SSNFormatted
                oVetMember(iPos).Value = IIf(oMember.Veteran = True, "X", "")
                oEthnicityMember(iPos).Value = oCodes.CodeNameByKey(oMember.Ethnicity)
                oRacemember(iPos).Value = oCodes.CodeNameByKey(oMember.Race2)
                ' iPos advances only after all ten columns of the row are written. Rows past the
                ' last member are never written in this call, so they keep whatever their controls
                ' already held.
                iPos += 1
                ' The arrays are only bound for slots 0–6, so filling stops after seven members.
                ' Anyone past the seventh non-HOH member is not printed.
                If iPos >= 7 Then Exit For
            End If
        Next oMember

        ' Ownership is looked up by key and gives the code name. Dwelling, two lines down, uses
        ' the description by internal ID, and heating fuel uses the name by internal ID. Each
        ' field keeps the lookup that matches its stored value.
        txtOwnership.Value = oCodes.CodeNameByKey(_oApplication.OwnershipType)
        ' Township is printed as stored, with no code lookup or trimming.
        txtTownship.Value = _oApplication.Township

        ' Each Yes/No field compares its flag to True, so only True prints "Yes". Any other value
        ' prints "No", including a question that was never answered.
        txtHouseholdWithinCityLimits.Value = IIf(_oApplication.IsHouseholdWithinCityLimits = True, "Yes", "No")

        txtDwelling.Value = oCodes.CodeDescByInternalID(_oApplication.DwellingType)
        txtFoodStamps.Value = IIf(_oApplication.FoodStamps = True, "Yes", "No")
        txtFoodPantry.Value = IIf(_oApplication.FoodPantry = True, "Yes", "No")
        txtMedSelect.Value = IIf(_oApplication.ReceivedMedicaidSelectInformation = True, "Yes", "No")
        ' The source of Medicaid Select information is printed whatever txtMedSelect shows. A "No"
        ' above can still sit next to a source name here.
        txtMedSelectFrom.Value = oCodes.CodeNameByKey(_oApplication.ReceiveMedSelectInfoCK)
        txtReturnMedSelectInfo.Value = IIf(_oApplication.ReturnedMedicaidSelectInformation = True, "Yes", "No")
        txtWorkshop.Value = IIf(_oApplication.AttendedEnergyConservationWorkShop = True, "Yes", "No")
        ' Heating fuel gives the code name by internal ID, while dwelling gives the description by
        ' internal ID.
        txtHeatingFuel.Value = oCodes.CodeNameByInternalID(_oApplication.HeatFuelType)

        ' Vendors must be loaded before VendorNameByKey is called on the next line.
        _oVendors.LoadExisting(True, 0, -1, False, False)
        ' The heating vendor is found by the application's UtilityCompanyKey in the vendor list
        ' loaded on the line before. This is the only field filled from _oVendors rather than
        ' oCodes.
        txtHeatingVendor.Value = _oVendors.VendorNameByKey(_oApplication.UtilityCompanyKey)
        txtUtilitiesIncluded.Value = IIf(_oApplication.HeatIncludedInRent = True, "Yes", "No")
        txtFSS.Value = IIf(_oApplication.FSS = True, "Yes", "No")
        txtIDA.Value = IIf(_oApplication.IDA = True, "Yes", "No")
        txtUtilitiesOn.Value = IIf(_oApplication.UtilitiesCurrentlyOn = True, "Yes", "No")
        txtWeatherized.Value = IIf(_oApplication.DwellingPreviouselyWeatherized = True, "Yes", "No")
        txtSafeSecure.Value = IIf(_oApplication.DwellingIsSafeAndSecure = True, "Yes", "No")
        ' This reads AttendedEnergyClass, a different property from
        ' AttendedEnergyConservationWorkShop, which fills txtWorkshop above. The two answers are
        ' independent.
        txtAttendedWorkshop.Value = IIf(_oApplication.AttendedEnergyClass = True, "Yes", "No")
        ' The class location is printed as raw text, whether or not AttendedEnergyClass is True.
        txtWhereAttended.Value = _oApplication.EnergyClassAttended
        txtReceiveUtilAssistance.Value = IIf(_oApplication.ReceivedUtilityAssistance = True, "Yes", "No")
        txtPayRent.Value = IIf(_oApplication.PaymentForDwellingPaidConsistantly = True, "Yes", "No")
        ' The monthly cost goes to the control as is, with no currency formatting here.
        txtAmount.Value = _oApplication.DwellingMonthlyCost
        ' Income types come from the head of household only, not from the other members.
        txtIncome.Value = _oApplication.HOH.IncomeTypesString
        ' Employment type is looked up by key and gives the code name.
        txtWorking.Value = oCodes.CodeNameByKey(_oApplication.EmploymentType)
        txtBenefits.Value = IIf(_oApplication.HaveBenefits = True, "Yes", "No")
        ' Job length is also assigned raw, with no formatting or unit added.
        txtLenJob.Value = _oApplication.CurrentJobYears
        txtBasicNeeds.Value = IIf(_oApplication.IncomeMeetsBasicExpenses = True, "Yes", "No")
        txtSeekAssistance.Value = IIf(_oApplication.HasSoughtAssistance = True, "Yes", "No")
        ' The assistance source is printed even when HasSoughtAssistance is False.
        txtSeekAssistanceFrom.Value = oCodes.CodeNameByKey(_oApplication.SoughtAssistanceFromCK)
        txtLackCCTrans.Value = IIf(_oApplication.LackOfTransportation = True, "Yes", "No")
        txtSpecialSkills.Value = IIf(_oApplication.HaveSpecialSkills = True, "Yes", "No")
        ' The skills text is copied as is. Its control is 3.5 inches wide on one 0.1875-inch line.
        txtSpecialSkillsList.Value = _oApplication.SpecialSkills
        ' The education level is looked up by internal ID, not by key.
        txtEducation.Value = oCodes.CodeNameByInternalID(_oApplication.HighSchoolDiplomaType)
        txtAttendedProfessionalTraining.Value = IIf(_oApplication.AttendedProfessionalTraining = True, "Yes", "No")
        txtChildAttendSchool.Value = IIf(_oApplication.ChildAttendsSchool = True, "Yes", "No")
        txtChildAttendDayCare.Value = IIf(_oApplication.ChildAttendsDayCare = True, "Yes", "No")
        txtChildAttendHeadStart.Value = IIf(_oApplication.ChildAttendsHeadStart = True, "Yes", "No")
        ' The school name is raw text. txtSchoolName has CanGrow set to False, so the box keeps
        ' its single-line height however long the name is.
        txtSchoolName.Value = _oApplication.SchoolName
        txtReceiveAssistanceBooks.Value = IIf(_oApplication.ReceivesAssistanceForDayCareBooksOrSchoolLunch = True, "Yes", "No")
        ' The school performance answer is free text, assigned without a lookup.
        txtChildDoInSchool.Value = _oApplication.ChildrenSchoolPerformance
        txtAttendsRegularly.Value = IIf(_oApplication.ChildrenAttendSchoolRegularly = True, "Yes", "No")
        ' The concerns text goes into a fixed-height box 4.25 inches wide. CanGrow is False, so
        ' the box does not grow for longer text.
        txtConcerns.Value = _oApplication.ChildDevelopmentConcerns
        txtPositiveInteraction.Value = IIf(_oApplication.HavePositiveInteractionWithChildren = True, "Yes", "No")
        ' The children's primary language is stored as a code key and printed as its code name.
        txtPrimaryLanguage.Value = oCodes.CodeNameByKey(_oApplication.ChildrenPrimaryLanguage)
        txtImmunizationsCurrent.Value = IIf(_oApplication.ChildrenImmunizationsCurrent = True, "Yes", "No")
        txtChildPrimaryDoctor.Value = IIf(_oApplication.ChildrenHavePrimaryCareDoctor = True, "Yes", "No")
        txtSlidingFeeClinic.Value = IIf(_oApplication.UseFreeClinics = True, "Yes", "No")
        txtMedicalTreatmentSought.Value = IIf(_oApplication.ImmediateMedicalAttentionMet = True, "Yes", "No")
        ' This answer is about the head of household's own doctor, while txtChildPrimaryDoctor
        ' above covers the children.
        txtHavePrimaryDoctor.Value = IIf(_oApplication.HOHHasPrimaryCareDoctor = True, "Yes", "No")
        txtCoPaymentsPaid.Value = IIf(_oApplication.CoPaymentsPaid = True, "Yes", "No")
        txtObtainPrescriptions.Value = IIf(_oApplication.CanObtainPrescriptions = True, "Yes", "No")
        txtTransportationAvailable.Value = IIf(_oApplication.PublicTransportationAvailable = True, "Yes", "No")
        txtHasLicense.Value = IIf(_oApplication.HaveDriversLicence = True, "Yes", "No")
        txtLicenseCurrent.Value = IIf(_oApplication.DriversLicenseCurrent = True, "Yes", "No")
        txtDrive.Value = IIf(_oApplication.DoesDrive = True, "Yes", "No")
        txtOwnsCar.Value = IIf(_oApplication.OwnVehicle = True, "Yes", "No")
        txtCarReliableSafe.Value = IIf(_oApplication.VehiclesReliable = True, "Yes", "No")
        txtHasCarInsurance.Value = IIf(_oApplication.HaveVehicleInsurance = True, "Yes", "No")
        txtHasCurrentPlates.Value = IIf(_oApplication.VehiclesCurrentlyRegistered = True, "Yes", "No")
        ' This prints whether the vehicle is registered in the head of household's name.
        txtRegisteredInHOHName.Value = IIf(_oApplication.VehicleRegisteredByHOH = True, "Yes", "No")
        txtTransportationNeedsMet.Value = IIf(_oApplication.MostTransportationNeedsMet = True, "Yes", "No")
        ' The explanation is printed whatever the needs-met answer above says.
        txtNeedsNotMet.Value = _oApplication.TransportationNeedsDescription
        txtAccessServices.Value = IIf(_oApplication.CanAccessServices = True, "Yes", "No")
        txtRelyOnOthers.Value = IIf(_oApplication.RelyOnOthersToAccessServices = True, "Yes", "No")
        ' Social groups is free text and is copied as stored.
        txtSocialGroups.Value = _oApplication.SocialGroups
        txtInvolvedSubstanceAbuse.Value = IIf(_oApplication.BeenInvolvedInSubstanceAbuse = True, "Yes", "No")
        txtRecourseFromSubstanceAbuse.Value = IIf(_oApplication.HadRecourseFromSubstanceAbuse = True, "Yes", "No")
        ' This flag is passed to IIf without the "= True" comparison used elsewhere in this
        ' method.
        txtUseIllegalDrugs.Value = IIf(_oApplication.AnyoneUseIllegalDrugs, "Yes", "No")
        txtExperiencedNeglect.Value = IIf(_oApplication.BeenExposedToDomesticViolence = True, "Yes", "No")
        txtNeglectAbuse.Value = IIf(_oApplication.FamilyBeenExposedToDomesticViolence = True, "Yes", "No")
        ' This is the last field the header fills. Every control written here is set again each
        ' time the page header is formatted.
        txtSeekCounseling.Value = IIf(_oApplication.HaveSoughtCounselingForAbuse = True, "Yes", "No")

    End Sub

    ''' <summary>
    ''' Binds slot n of each array to the designer control with suffix n+2, for n from 0 to 6. Every
    ''' array must bind all seven slots, because the member loop writes to every array at the same
    ''' index.
    ''' </summary>
    Private Sub SetupControlArrays()

        'I had to setup the arary's manually.  Doesn't look like we can do this in designer
        oHHMember(0) = txtHHMember2
        oHHMember(1) = txtHHMember3
        oHHMember(2) = txtHHMember4
        oHHMember(3) = txtHHMember5
        oHHMember(4) = txtHHMember6
        oHHMember(5) = txtHHMember7
        oHHMember(6) = txtHHMember8

        ' Every array must use the same index order as oHHMember, or one member's details would
        ' print on another member's row.
        oHealthIns(0) = txtHealthIns2
        oHealthIns(1) = txtHealthIns3
        oHealthIns(2) = txtHealthIns4
        oHealthIns(3) = txtHealthIns5
        oHealthIns(4) = txtHealthIns6
        oHealthIns(5) = txtHealthIns7
        oHealthIns(6) = txtHealthIns8

        ' Gender controls use the plural "Members" suffix but keep the same slot-to-row mapping.
        oSexMember(0) = txtSexMembers2
        oSexMember(1) = txtSexMembers3
        oSexMember(2) = txtSexMembers4
        oSexMember(3) = txtSexMembers5
        oSexMember(4) = txtSexMembers6
        oSexMember(5) = txtSexMembers7
        oSexMember(6) = txtSexMembers8

        oDOBMember(0) = txtDOBMember2
        oDOBMember(1) = txtDOBMember3
        oDOBMember(2) = txtDOBMember4
        oDOBMember(3) = txtDOBMember5
        oDOBMember(4) = txtDOBMember6
        oDOBMember(5) = txtDOBMember7
        oDOBMember(6) = txtDOBMember8

        oEducationMember(0) = txtEducationMember2
        oEducationMember(1) = txtEducationMember3
        oEducationMember(2) = txtEducationMember4
        oEducationMember(3) = txtEducationMember5
        oEducationMember(4) = txtEducationMember6
        oEducationMember(5) = txtEducationMember7
        oEducationMember(6) = txtEducationMember8

        ' The disability controls for slots 0 to 6 match the "Dis" column header.
        oDisMember(0) = txtDisMember2
        oDisMember(1) = txtDisMember3
        oDisMember(2) = txtDisMember4
        oDisMember(3) = txtDisMember5
        oDisMember(4) = txtDisMember6
        oDisMember(5) = txtDisMember7
        oDisMember(6) = txtDisMember8

        oSSNMember(0) = txtSSNMember2
        oSSNMember(1) = txtSSNMember3
        oSSNMember(2) = txtSSNMember4
        oSSNMember(3) = txtSSNMember5
        oSSNMember(4) = txtSSNMember6
        oSSNMember(5) = txtSSNMember7
        oSSNMember(6) = txtSSNMember8

        oVetMember(0) = txtVetMember2
        oVetMember(1) = txtVetMember3
        oVetMember(2) = txtVetMember4
        oVetMember(3) = txtVetMember5
        oVetMember(4) = txtVetMember6
        oVetMember(5) = txtVetMember7
        oVetMember(6) = txtVetMember8

        ' The ethnicity controls are named without "Member" but follow the same rule: slot n goes
        ' to suffix n+2.
        oEthnicityMember(0) = txtEthnicity2
        oEthnicityMember(1) = txtEthnicity3
        oEthnicityMember(2) = txtEthnicity4
        oEthnicityMember(3) = txtEthnicity5
        oEthnicityMember(4) = txtEthnicity6
        oEthnicityMember(5) = txtEthnicity7
        oEthnicityMember(6) = txtEthnicity8

        oRacemember(0) = txtRaceMember2
        oRacemember(1) = txtRaceMember3
        oRacemember(2) = txtRaceMember4
        oRacemember(3) = txtRaceMember5
        oRacemember(4) = txtRaceMember6
        oRacemember(5) = txtRaceMember7
        ' Slot 6, suffix 8, is the highest bound. It matches the loop stopping once iPos reaches
        ' 7.
        oRacemember(6) = txtRaceMember8
    End Sub

#End Region

End Class
