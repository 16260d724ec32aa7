Imports Normetra.Utils.Convert
Imports Normetra.Utils.FileSystem
Imports RIAASecurity

Partial Public Class RIAAFormBase
    Inherits System.Windows.Forms.Form

    Private _oLastCursor As System.Windows.Forms.Cursor = Cursors.Default
    Private _sHelpFile As String = ""
    Private _sHelpKeyword As String = ""

#Region " Constructors "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    Public Property HelpKeyword() As String
        Get
            Return _sHelpKeyword
        End Get
        Set(ByVal Value As String)
            _sHelpKeyword = Value
        End Set
    End Property

#Region " Working "

    Protected Sub Working()
        Me.Cursor = Cursors.WaitCursor
    End Sub

    ''' <summary>
    ''' Always sets the default cursor, not the one shown before Working.
    ''' </summary>
    Protected Sub NotWorking()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region " BindField "

    Protected Sub BindField(ByVal control As System.Windows.Forms.Control, ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
        Dim oBinding As System.Windows.Forms.Binding
        ' Walks backwards so that removing a binding does not shift the indexes still to be
        ' visited.
        For i As Integer = control.DataBindings.Count - 1 To 0 Step -1
            oBinding = control.DataBindings.Item(i)
            If String.Compare(oBinding.PropertyName, propertyName, True) = 0 Then
                ' Mono leaves a removed binding on the control's Validating event, still writing the
                ' control's value into its old object: it is told never to write again.
                oBinding.DataSourceUpdateMode = DataSourceUpdateMode.Never
                control.DataBindings.Remove(oBinding)
            End If
        Next
        ' Any earlier binding on this property was removed above (a property's name in any case:
        ' "Enabled" and "enabled" bind one property), because WinForms throws when a second binding
        ' targets the same property.
        control.DataBindings.Add(propertyName, dataSource, dataMember)
        ShowChangesInAllBindings(dataSource, dataMember)
    End Sub

    ' A change the object reports for one bound property through its <Property>Changed event (e.g.
    ' IsDirtyChanged) is shown in every binding to that object, as the .NET binding manager does;
    ' Mono's refreshes only the changed property's own binding.
    Private _bReadingBindings As Boolean
    Private Sub ShowChangesInAllBindings(ByVal dataSource As Object, ByVal dataMember As String)
        If dataSource Is Nothing OrElse dataSource.GetType().GetEvent(dataMember & "Changed") Is Nothing Then Exit Sub
        Dim oProperty As System.ComponentModel.PropertyDescriptor = System.ComponentModel.TypeDescriptor.GetProperties(dataSource).Find(dataMember, True)
        If oProperty Is Nothing Then Exit Sub
        oProperty.RemoveValueChanged(dataSource, AddressOf DataSourceValueChanged)
        oProperty.AddValueChanged(dataSource, AddressOf DataSourceValueChanged)
    End Sub

    Private Sub DataSourceValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Me.IsDisposed Then Exit Sub
        If Me.InvokeRequired Then
            If Me.IsHandleCreated Then Me.BeginInvoke(New EventHandler(AddressOf DataSourceValueChanged), sender, e)
            Exit Sub
        End If
        If _bReadingBindings Then Exit Sub
        _bReadingBindings = True
        Try
            For Each oBinding As Binding In BindingContext(sender).Bindings
                ' Mono binds a control once it is created, and never creates a hidden one: a binding
                ' of its Visible is read all the same.
                If oBinding.IsBinding OrElse Not oBinding.Control.Created Then oBinding.ReadValue()
            Next
        Finally
            _bReadingBindings = False
        End Try
    End Sub

#End Region

#Region " ResetBinding "
    ''' <summary>
    ''' Behaves exactly like BindField, replacing any existing binding rather than adding one.
    ''' </summary>
    Protected Sub ResetBinding(ByVal control As System.Windows.Forms.Control, ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
        Call BindField(control, propertyName, dataSource, dataMember)
    End Sub
#End Region

    Private Sub RIAAFormBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call SetupHelpFile()
    End Sub

#Region " SetupHelpFile "

    Private Sub SetupHelpFile()
        _sHelpFile = ApplicationPath() & "RIAA.CHM"
    End Sub

#End Region

#Region " UnBindControl "

    Protected Sub UnBindControl(ByVal control As System.Windows.Forms.Control)

        Dim oBinding As System.Windows.Forms.Binding

        For i As Integer = control.DataBindings.Count - 1 To 0 Step -1
            oBinding = control.DataBindings.Item(i)
            ' As in BindField: Mono's removed binding would go on writing into its old object.
            oBinding.DataSourceUpdateMode = DataSourceUpdateMode.Never
            control.DataBindings.Remove(oBinding)
        Next

    End Sub

#End Region
    ''' <summary>
    ''' Mono validates every control of a closing form, not only the active one, and a combo bound
    ''' to a number with nothing chosen fails that check: the close would be refused with no word.
    ''' This handler runs first, so the form's own Closing handlers still decide.
    ''' </summary>
    Private Sub RIAAFormBase_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        e.Cancel = False
    End Sub

    Private Sub RIAAFormBase_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Dim oControl As Control
        ' Only the form's direct children are visited, so controls inside containers keep their
        ' bindings.
        For Each oControl In Me.Controls
            Call UnBindControl(oControl)
        Next
    End Sub

    Private Sub RIAAFormBase_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' KeyPreview is set in the designer, so the form sees F1 even when a child control has
        ' focus.
        If e.KeyCode = Windows.Forms.Keys.F1 Then
            ' Show the help file
            If IO.File.Exists(_sHelpFile) Then
                Help.ShowHelp(Me, _sHelpFile, _sHelpKeyword)
            Else
                MessageBox.Show("The help file: " & _sHelpFile & " could not be found.", "Help", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub
End Class
