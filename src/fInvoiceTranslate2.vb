''' <summary>
''' Loads the app_config table through the table adapter on the global connection, lets the user
''' edit it through bound controls, and writes changes back on Save. On closing it commits pending
''' edits and, if changed rows remain, asks whether to save, discard or stay.
''' </summary>
Public Class fInvoiceTranslate2

    Private Sub fInvoiceTranslate2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.App_configTableAdapter.Connection = mGlobal.gGetConn()
        Me.App_configTableAdapter.Fill(Me.DsMain.app_config)

    End Sub

    Private Sub App_configBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.App_configBindingSource.EndEdit()
        Me.App_configTableAdapter.Update(Me.DsMain.app_config)

    End Sub

    Private Sub fInvoiceTranslate2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Commits the current edit first so GetChanges sees it.
        App_configBindingSource.EndEdit()
        gAcceptUnchangedRows(DsMain.app_config)

        '--- Consulto si hay cambios ---
        If DsMain.app_config.GetChanges Is Nothing Then : Exit Sub : End If '--- Hay cambios ---

        If DsMain.app_config.GetChanges.Rows.Count > 0 Then
            Select Case MsgBox("Save changes?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question)
                Case MsgBoxResult.Yes
                    Save()
                    e.Cancel = False
                ' No leaves e.Cancel unset, so the form closes without writing the edits.
                Case MsgBoxResult.No
                Case MsgBoxResult.Cancel
                    e.Cancel = True

            End Select
        End If
    End Sub

    Private Sub Save()

        App_configBindingSource.EndEdit()
        App_configTableAdapter.Update(DsMain.app_config)
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Save()
    End Sub
End Class
