' Shows the icon rows of fTask.DsMain.icon as a grouped ListView picker and lets the user add or
' delete user images. Each load rebuilds the groups and items from the shared dataset. Adding and
' removing edit that dataset first and then write it back through fTask.IconTableAdapter. The
' dialog closes with OK only while an item is selected.
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Public Class fImagePicker

    ''' <summary>
    ''' Group keys, used both to create the groups and to look them up by name later.
    ''' </summary>
    Const GroupUser As String = "GroupUser"
    Const GroupSystem As String = "GroupSystem"

    Private Sub fImagePicker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is reused and loads again; Mono's ListView divides by zero when groups are
        ' added while the last opening's items are still listed.
        Me.ListViewIcons.Items.Clear()
        Me.ListViewIcons.Groups.Clear()
        Me.ListViewIcons.Groups.Add(New ListViewGroup(GroupSystem, "System Images"))
        Me.ListViewIcons.Groups.Add(New ListViewGroup(GroupUser, "User Images"))
        Me.LoadImages()
        Me.LoadToolTips()
    End Sub

    Private Sub LoadToolTips()
        ToolTip1.SetToolTip(Me.ButtonAdd, "Add new image from disk")
        ToolTip1.SetToolTip(Me.ButtonRemove, "Delete selected image. Only user images can be deleted")
    End Sub


    Private Sub LoadImages()

        Me.ImageListIcons.Images.Clear()
        Me.ListViewIcons.Items.Clear()

        For Each dr As DataRow In fTask.DsMain.icon

            ' The icon_id text is the image key, the item key and the item's image key.
            ' RemoveCurrentImage parses it back with CLng to find the row.
            Dim name As String = CStr(dr("icon_id"))
            Dim is_can_delete As Boolean = CBool(dr("is_can_delete"))


            Me.ImageListIcons.Images.Add(name, cImageManger.ByteToImage(CType(dr("icon"), Byte())))
            Dim li As ListViewItem = Me.ListViewIcons.Items.Add(name, CStr(dr("name")), name)

            ' A row's is_can_delete flag decides its group. Removal later checks the group, not
            ' the flag.
            If is_can_delete Then
                li.Group = ListViewIcons.Groups(GroupUser)
            Else
                li.Group = ListViewIcons.Groups(GroupSystem)
            End If


        Next

        ' Preselects the first item so OK works without a click. An empty table leaves nothing
        ' selected.
        If Me.ListViewIcons.Items.Count >= 1 Then
            Me.ListViewIcons.Items.Item(0).Selected = True
        End If

    End Sub

    Private Sub ListViewIcons_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewIcons.DoubleClick
        Me.SelectIcon()
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Me.SelectIcon()
    End Sub

    Private Sub SelectIcon()
        If Me.ListViewIcons.SelectedItems.Count > 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        Me.AddImage()
    End Sub
    Private Sub AddImage()

        If Me.OpenFileDialogGetNewImage.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        Dim image_file As String = Me.OpenFileDialogGetNewImage.FileName
        Try
            Dim imageas_byte As Byte() = cImageManger.ImageToByte(image_file, 48)
            ' The row is named after the file name without its folder. LoadImages then rebuilds
            ' the list from the dataset before saving.
            fTask.DsMain.icon.AddiconRow(My.Computer.FileSystem.GetName(image_file), imageas_byte, 1)
            LoadImages()
            save()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub

    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        ' save runs even when RemoveCurrentImage exits early. Update then sends whatever changes
        ' are pending.
        Me.RemoveCurrentImage()
        Try
            save()
        Catch ex As Exception
            ' An empty filter and sort with the Deleted state picks only rows marked deleted.
            ' Rejecting them and reloading puts the list back in step with the dataset.
            For Each r As DataRow In fTask.DsMain.icon.Select("", "", DataViewRowState.Deleted)
                r.RejectChanges()
            Next
            LoadImages()
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub
    Private Sub RemoveCurrentImage()
        If Me.ListViewIcons.SelectedItems.Count = 0 Then
            MsgBox("Please, select one user image", MsgBoxStyle.Information, Nothing)
            Exit Sub
        End If


        Dim li As ListViewItem = Me.ListViewIcons.SelectedItems(0)

        If li.Group.Name = GroupSystem Then
            MsgBox("Only user images can be removed", MsgBoxStyle.Exclamation, Nothing)
            Exit Sub
        End If
        'delete the icon
        Dim dr As DataRow = fTask.DsMain.icon.FindByicon_id(CLng(li.Name))

        If dr Is Nothing Then
            Exit Sub
        End If

        'check if the icon is applied to any task

        Dim pos As Integer = fTask.TaskBindingSource.Find("icon_id", dr("icon_id"))
        If pos <> -1 Then
            MsgBox("The image cannot be removed because it is attached on one or more tasks", MsgBoxStyle.Exclamation, Nothing)
            Exit Sub
        End If

        ' Delete only marks the row, so the next Update sends the delete. Removing the item keeps
        ' the list in step without a full reload.
        dr.Delete()
        li.Remove()

    End Sub
    Private Sub save()
        ' Writes every pending insert, update and delete of the icon table.
        fTask.IconTableAdapter.Update(fTask.DsMain.icon)
    End Sub

End Class
