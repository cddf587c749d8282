Public Class fBase
    Dim mFormName As String


    ''' <summary>
    ''' Display to the left up corner of the client area
    ''' </summary>
    Private Sub fBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Or evaluates both sides; a form opening partly above or left of the screen is moved to
        ' the top-left corner.
        If Me.Location.X < 0 Or Me.Location.Y < 0 Then
            Me.Location = New Point(0, 0)
        End If
        ' Dialogs are reused. Mono's ShowDialog keeps the last use's result, so a close box returned
        ' it (OK after an earlier OK); .NET starts each showing with None and returns Cancel.
        Me.DialogResult = DialogResult.None
      

    End Sub

    ''' <summary>
    ''' Raises FormClosing as .NET's Application.Exit does for each open form before it closes any.
    ''' True when the form cancels.
    ''' </summary>
    Friend Function CancelsExit() As Boolean
        Dim e As New FormClosingEventArgs(CloseReason.ApplicationExitCall, False)
        Me.OnFormClosing(e)
        Return e.Cancel
    End Function

    ''' <summary>
    ''' Raises FormClosed as .NET's Application.Exit does for each open form once none cancels.
    ''' </summary>
    Friend Sub ClosedOnExit()
        Me.OnFormClosed(New FormClosedEventArgs(CloseReason.ApplicationExitCall))
    End Sub

    ''' <summary>
    ''' Skips unknown setting names and properties that are already bound, since a second binding
    ''' for the same property throws.
    ''' </summary>
    Private Sub bindData(ByVal settingName As String, ByVal bindingName As String)
        If My.Settings.Properties(settingName) Is Nothing Then
            Exit Sub
        End If
        If Me.DataBindings.Item(bindingName) IsNot Nothing Then
            Exit Sub
        End If
        Me.DataBindings.Add(New System.Windows.Forms.Binding(bindingName, My.Settings, settingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))

    End Sub

   
End Class
