Imports System.Reflection
Imports System.Windows.Forms
Imports Timer = System.Windows.Forms.Timer
Imports Infragistics.Win.UltraWinGrid
Imports Xunit

''' <summary>
''' The main window (021) after the start, as the state user works in it for an agency: each item
''' of its menus opens its screen.
''' </summary>
<Collection("Desktop")>
Public Class MainFormTests

    ' What the items only say, not an error: About and Transaction Time.
    Private Shared ReadOnly Said As String() = {"About RIAA", "Transaction Time"}

    <Fact>
    Public Sub EachMenuItemOpensItsScreen()
        ClientStart.SignIn(1, "admin", "riaa")
        Dim oProblems As New List(Of String)
        Dim oOpened As New List(Of String)
        Using oMain As New DrateRex.BL.AlvaLia.MainForm
            oMain.Show()
            ' The state user acts for the Monroe agency, as the agency box of the window lets it.
            CType(oMain.Controls.Find("cboAgency", True)(0), UltraCombo).Value = 2
            Using oCloser As New Timer With {.Interval = 100}
                AddHandler oCloser.Tick,
                    Sub()
                        For Each oForm As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                            If oForm Is oMain Then Continue For
                            Dim sText As String = oForm.Text
                            If oForm.GetType().Name = "MessageBoxForm" Then
                                sText &= ": " & CStr(oForm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(oForm))
                                If Not Said.Any(Function(s) sText.Contains(s)) Then oProblems.Add(sText)
                            End If
                            oOpened.Add(sText)
                            oForm.Close()
                        Next
                    End Sub
                oCloser.Start()
                ' Close ends the program; RIAA Help needs the help file; Test is the developers' menu;
                ' the letters and the letter flags mark the sample applications the report tests read.
                Dim oTest As MenuItem = oMain.Menu.MenuItems(6)
                Dim aLeftOut As String() = {"Close", "RIAA Help", "All Not Notified", "Set Notify Letter Flag"}
                For Each oItem As MenuItem In Leaves(oMain.Menu).Where(Function(m) m.Visible AndAlso m.Enabled AndAlso Not aLeftOut.Contains(m.Text) AndAlso m.Parent IsNot oTest).ToList()
                    Dim nBefore As Integer = oOpened.Count + oProblems.Count
                    oItem.PerformClick()
                    Dim dUntil As Date = Now.AddSeconds(3)
                    Do While oOpened.Count = nBefore AndAlso Now < dUntil
                        System.Windows.Forms.Application.DoEvents()
                    Loop
                    If oOpened.Count = nBefore Then oProblems.Add(oItem.Text & " opened nothing")
                Next
            End Using
        End Using

        Assert.Empty(oProblems)
    End Sub

    Private Shared Iterator Function Leaves(ByVal oMenu As Menu) As IEnumerable(Of MenuItem)
        For Each oItem As MenuItem In oMenu.MenuItems
            If oItem.MenuItems.Count = 0 Then
                If oItem.Text <> "-" Then Yield oItem
            ElseIf oItem.Visible AndAlso oItem.Enabled Then
                For Each oLeaf As MenuItem In Leaves(oItem)
                    Yield oLeaf
                Next
            End If
        Next
    End Function

End Class
