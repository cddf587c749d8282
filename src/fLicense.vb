''' <summary>
''' Shows the license state held by the global gLicense object and offers actions to extend a trial,
''' fetch a purchased key or open the purchase page. On load it fills the status text through
''' LoadLicStatus and sizes the form, hiding the action group for a full version. ButtonGo runs
''' whichever action its radio buttons select, then calls LoadLicStatus again so the text reflects
''' any newly downloaded key.
''' </summary>
Public Class fLicense
    Private Sub fLicense_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Matching the form background makes the serial box blend into the form rather than look
        ' like an input field.
        TextBoxSerial.BackColor = Me.BackColor
        ImageList1.Images.Add("1", My.Resources.world_down)
        ButtonGo.ImageList = ImageList1
        ButtonGo.ImageKey = "1"

        LoadLicStatus()

        ' The form shrinks to 275 when the action group is hidden and grows to 450 when it is
        ' shown, so no empty space remains.
        If gLicense.isFullVersion Then
            GroupBoxLicActions.Visible = False
            Me.Height = 275
        Else
            GroupBoxLicActions.Visible = True
            Me.Height = 450
        End If
        ' Extending is offered only once no trial days remain; with 3 days left, for example, the
        ' option stays disabled.
        If gLicense.DaysLeft > 0 Then
            RadioButtonExtend.Enabled = False
        End If
    End Sub

    Private Sub LoadLicStatus()
        TextBoxSerial.Text = gLicense.ComputeSerialNumber
        Dim s As String
        If gLicense.isFullVersion Then
            s = "License type: Full" & gNL & "Licenced to: " & gLicense.LicenseData.Licensee
        Else
            s = "License type: Trial"
            If gLicense.WorkAsFullVersion Then
                s = s & gNL & "Will work as full version for " & gLicense.DaysLeft & " more day/s"
            Else
                s = s & gNL & "The trial time has expired. Features are limited"
            End If
        End If
        s = s & gNL & "Key file status: " & gLicense.LicStatusDec
        If gLicense.LicenseData.Status = cLicense.LicStatus.Valid Then
            s = s & gNL & "Valid For Version: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & ".*.*"
        End If
        s = s & gNL & "Current version: " & My.Application.Info.Version.ToString
        s = s & gNL & gCopyRights()
        LabelStatus.Text = s
    End Sub


    Private Sub ButtonGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGo.Click
        ' The wait cursor covers the download, which may be slow, and LoadLicStatus refreshes the
        ' status text after any of the actions.
        Cursor.Current = Cursors.WaitCursor
        If RadioButtonExtend.Checked Then
            gLicense.DownloadKey(True)
        End If
        If RadioButtonGetPurchasedKey.Checked Then
            gLicense.DownloadKey(False)
        End If
        If RadioButtonPurchaseNow.Checked Then
            gLicense.GoToBuyUrl()
        End If
        LoadLicStatus()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Me.Close()
    End Sub

    Private Sub ButtonViewLIc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonViewLIc.Click
        ' xdg-open hands the RTF file in the program folder to the desktop's default viewer.
        System.Diagnostics.Process.Start("xdg-open", IO.Path.Combine(My.Application.Info.DirectoryPath, "License_STT.rtf"))
    End Sub

End Class
