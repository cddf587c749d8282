<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fImagePicker
    Inherits stt.fBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ListViewIcons = New System.Windows.Forms.ListView
        Me.ImageListIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonRemove = New System.Windows.Forms.Button
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.OpenFileDialogGetNewImage = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListViewIcons
        '
        Me.ListViewIcons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListViewIcons.LargeImageList = Me.ImageListIcons
        Me.ListViewIcons.Location = New System.Drawing.Point(12, 48)
        Me.ListViewIcons.Name = "ListViewIcons"
        Me.ListViewIcons.Size = New System.Drawing.Size(500, 314)
        Me.ListViewIcons.SmallImageList = Me.ImageListIcons
        Me.ListViewIcons.TabIndex = 0
        Me.ListViewIcons.UseCompatibleStateImageBehavior = False
        '
        'ImageListIcons
        '
        Me.ImageListIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListIcons.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImageListIcons.TransparentColor = System.Drawing.Color.Transparent
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonRemove)
        Me.Panel1.Controls.Add(Me.ButtonAdd)
        Me.Panel1.Location = New System.Drawing.Point(-1, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(528, 30)
        Me.Panel1.TabIndex = 27
        '
        'ButtonRemove
        '
        Me.ButtonRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRemove.BackgroundImage = My.Resources.Resources.remove
        Me.ButtonRemove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonRemove.Location = New System.Drawing.Point(482, -1)
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.Size = New System.Drawing.Size(30, 30)
        Me.ButtonRemove.TabIndex = 25
        Me.ButtonRemove.UseVisualStyleBackColor = True
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAdd.BackgroundImage = My.Resources.Resources.add
        Me.ButtonAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonAdd.Location = New System.Drawing.Point(449, -1)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(30, 30)
        Me.ButtonAdd.TabIndex = 24
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonOk
        '
        Me.ButtonOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOk.Location = New System.Drawing.Point(338, 368)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(176, 23)
        Me.ButtonOk.TabIndex = 28
        Me.ButtonOk.Text = "Choose Selected Image"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'OpenFileDialogGetNewImage
        '
        Me.OpenFileDialogGetNewImage.Filter = "Image Files(*.BMP;*.JPG;*.PNG;*GIF)|*.BMP;*.JPG;*.PNG;*GIF;*.bmp;*.jpg;*.png;*gif"
        Me.OpenFileDialogGetNewImage.Title = "Select one image file"
        '
        'fImagePicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(526, 403)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ListViewIcons)
        Me.MinimizeBox = False
        Me.Name = "fImagePicker"
        Me.Text = "Select An Image"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListViewIcons As System.Windows.Forms.ListView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonRemove As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ImageListIcons As System.Windows.Forms.ImageList
    Friend WithEvents OpenFileDialogGetNewImage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
