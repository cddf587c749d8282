' Edits the current app_config row, including a logo kept as bytes in user_comp_logo. Load fills
' the table and then shows the logo, and a new image is written into the current row before the
' picture is redrawn. Saving needs ValidateChildren to pass, so a refused e-mail blocks the
' update. Closing asks about saving only when changes remain.
Imports System.ComponentModel

Public Class fMyCompany

    Private Sub fMyCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This line of code loads data into the 'DsReports.app_config' table. You can move, or remove it, as needed.
        Me.App_configTableAdapter.Connection = gGetConn()
        Me.App_configTableAdapter.Fill(Me.DsReports.app_config)

        showImage()
        ToolTip1.SetToolTip(ButtonSave, "Save changes")
        ' Mono's binding handles Validating too and clears e.Cancel, so the e-mail check is moved
        ' after it (Load runs again at each opening of this reused form).
        RemoveHandler TextBoxEmail.Validating, AddressOf TextBoxEmail_Validating
        AddHandler TextBoxEmail.Validating, AddressOf TextBoxEmail_Validating


    End Sub

    Private Sub save()
        ' Mono's Validate is not implemented; ValidateChildren tells whether the e-mail was refused.
        If Not Me.ValidateChildren() Then Exit Sub
        ' EndEdit pushes pending control edits into the row so Update sees them as changes.
        Me.App_configBindingSource.EndEdit()
        Me.App_configTableAdapter.Update(Me.DsReports.app_config)
    End Sub

    Private Sub fMyCompany_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.App_configBindingSource.EndEdit()
        gAcceptUnchangedRows(Me.DsReports.app_config)

        Dim dt = Me.DsReports.app_config.GetChanges

        ' GetChanges returns Nothing when no row was added, modified or deleted.
        If dt Is Nothing Then Exit Sub

        If dt.Rows.Count > 0 Then

            ' AbortRetryIgnore (2) plus OkCancel (1) gives 3, the Yes/No/Cancel style: Yes saves,
            ' Cancel keeps the form open and No closes without saving.
            Select Case MsgBox("Save changes?", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question)
                Case MsgBoxResult.Yes
                    save()
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                Case MsgBoxResult.No
                Case MsgBoxResult.Ignore
                Case MsgBoxResult.Retry
                Case MsgBoxResult.Ok
                Case MsgBoxResult.Abort
            End Select

        End If

    End Sub

    Private Sub ButtonChangeLogo_Click(sender As Object, e As EventArgs) Handles ButtonChangeLogo.Click
        If OpenFileDialogGetNewImage.ShowDialog <> DialogResult.OK Then Exit Sub

        Dim fileName = OpenFileDialogGetNewImage.FileName

        Dim row As DataRowView = Me.App_configBindingSource.Current

        Dim imgByte As Byte()

        Try
            imgByte = cImageManger.ImageToByte(fileName, 300)
            row.Row("user_comp_logo") = imgByte
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        showImage()

    End Sub

    Private Sub showImage()
        Dim row As DataRowView = Me.App_configBindingSource.Current

        Try
            ' Any error, such as a missing current row, is ignored and leaves the shown image as
            ' it was.
            Me.PictureBoxLogo.Image = cImageManger.ByteToImage(row.Row("user_comp_logo"))
        Catch

        End Try

    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub TextBoxEmail_Validating(sender As Object, e As CancelEventArgs) Handles TextBoxEmail.Validating
        ' Blank text is accepted, while an invalid address cancels validation, so ValidateChildren
        ' in save returns False.
        If TextBoxEmail.Text.Trim.Length <= 0 Then Exit Sub

        If Not gIsValidEmail(TextBoxEmail.Text) Then
            e.Cancel = True
            MsgBox("Email is not valid", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        save()
    End Sub
End Class
