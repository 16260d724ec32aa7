Imports System
Imports System.Windows.Forms

Namespace Forms.Controls
    ''' <summary>
    ''' Records each item's check state as it changes and reapplies the stored states whenever the
    ''' list becomes visible again.
    ''' </summary>
    Public Class RoeCheckedListBox
        Inherits CheckedListBox

        Private isItemChecked() As Boolean

        Public Sub New()
            MyBase.new()
        End Sub

        '<summary> 
        'This event gets fired whenever the datasource changes 
        '</summary> 
        Protected Overrides Sub OnDataSourceChanged(ByVal e As System.EventArgs)
            'first, let base class do its thing 
            MyBase.OnDataSourceChanged(e)

            'create an array that is long enough to hold all the list items 
            'that are about to pour into us 
            Dim itemCount As Integer = Me.Items.Count
            ' VB bounds are inclusive, so the array has itemCount + 1 elements.
            ReDim Me.isItemChecked(itemCount)

            'initialize the array from the current check states 
            For i As Integer = 0 To itemCount - 1
                Me.isItemChecked(i) = Me.GetItemChecked(i)
            Next
        End Sub

        '<summary> 
        ' this event is fired when the checkstate of the list item changes 
        '</summary> 
        Protected Overrides Sub OnItemCheck(ByVal e As System.Windows.Forms.ItemCheckEventArgs)
            'first, let base class fire its event 
            MyBase.OnItemCheck(e)

            'store the new item value 
            '(now that we know base class has completed processing) 
            If Me.isItemChecked IsNot Nothing Then
                ' NewValue is the state about to be applied. Indeterminate is stored as False.
                Me.isItemChecked(e.Index) = (e.NewValue = CheckState.Checked)
            End If
        End Sub

        '<summary>Handle the Visibility Changed event and restore the 
        '          stored check states when the control is made visible again</summary> 
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            'first, let base class do its business 
            MyBase.OnVisibleChanged(e)

            ' The array is Nothing until the first data source change, so an unbound list is never
            ' touched here.
            If (Me.Visible) AndAlso Me.isItemChecked IsNot Nothing Then
                'We just became visible... 
                For i As Integer = 0 To Me.Items.Count - 1
                    Me.SetItemChecked(i, Me.isItemChecked(i))
                Next
            End If
        End Sub
    End Class
End Namespace
