<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fBackup
    Inherits stt.fBase

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonBrowseTargetFolder = New System.Windows.Forms.Button()
        Me.ButtonBackup = New System.Windows.Forms.Button()
        Me.TextBoxTargetFolder = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonBrowseSourceFile = New System.Windows.Forms.Button()
        Me.ButtonRestore = New System.Windows.Forms.Button()
        Me.TextBoxSourceFile = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialogTarget = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialogSource = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.CheckBoxAutoBackup = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.CheckBoxAutoBackup)
        Me.GroupBox1.Controls.Add(Me.ButtonBrowseTargetFolder)
        Me.GroupBox1.Controls.Add(Me.ButtonBackup)
        Me.GroupBox1.Controls.Add(Me.TextBoxTargetFolder)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(322, 115)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Create a new backup"
        '
        'ButtonBrowseTargetFolder
        '
        Me.ButtonBrowseTargetFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBrowseTargetFolder.BackgroundImage = My.Resources.Resources.folder
        Me.ButtonBrowseTargetFolder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonBrowseTargetFolder.Location = New System.Drawing.Point(291, 42)
        Me.ButtonBrowseTargetFolder.Name = "ButtonBrowseTargetFolder"
        Me.ButtonBrowseTargetFolder.Size = New System.Drawing.Size(25, 25)
        Me.ButtonBrowseTargetFolder.TabIndex = 11
        Me.ButtonBrowseTargetFolder.UseVisualStyleBackColor = True
        '
        'ButtonBackup
        '
        Me.ButtonBackup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonBackup.Location = New System.Drawing.Point(9, 86)
        Me.ButtonBackup.Name = "ButtonBackup"
        Me.ButtonBackup.Size = New System.Drawing.Size(75, 23)
        Me.ButtonBackup.TabIndex = 2
        Me.ButtonBackup.Text = "Backup"
        Me.ButtonBackup.UseVisualStyleBackColor = True
        '
        'TextBoxTargetFolder
        '
        Me.TextBoxTargetFolder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTargetFolder.Location = New System.Drawing.Point(9, 45)
        Me.TextBoxTargetFolder.Name = "TextBoxTargetFolder"
        Me.TextBoxTargetFolder.Size = New System.Drawing.Size(276, 20)
        Me.TextBoxTargetFolder.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Target Folder:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ButtonBrowseSourceFile)
        Me.GroupBox2.Controls.Add(Me.ButtonRestore)
        Me.GroupBox2.Controls.Add(Me.TextBoxSourceFile)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 133)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(322, 115)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Restore a backup"
        '
        'ButtonBrowseSourceFile
        '
        Me.ButtonBrowseSourceFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBrowseSourceFile.BackgroundImage = My.Resources.Resources.folder
        Me.ButtonBrowseSourceFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonBrowseSourceFile.Location = New System.Drawing.Point(291, 42)
        Me.ButtonBrowseSourceFile.Name = "ButtonBrowseSourceFile"
        Me.ButtonBrowseSourceFile.Size = New System.Drawing.Size(25, 25)
        Me.ButtonBrowseSourceFile.TabIndex = 11
        Me.ButtonBrowseSourceFile.UseVisualStyleBackColor = True
        '
        'ButtonRestore
        '
        Me.ButtonRestore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonRestore.Location = New System.Drawing.Point(9, 86)
        Me.ButtonRestore.Name = "ButtonRestore"
        Me.ButtonRestore.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRestore.TabIndex = 2
        Me.ButtonRestore.Text = "Restore"
        Me.ButtonRestore.UseVisualStyleBackColor = True
        '
        'TextBoxSourceFile
        '
        Me.TextBoxSourceFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSourceFile.Location = New System.Drawing.Point(9, 45)
        Me.TextBoxSourceFile.Name = "TextBoxSourceFile"
        Me.TextBoxSourceFile.Size = New System.Drawing.Size(276, 20)
        Me.TextBoxSourceFile.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Source File:"
        '
        'OpenFileDialogSource
        '
        Me.OpenFileDialogSource.FileName = "OpenFileDialog1"
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.Location = New System.Drawing.Point(259, 278)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 13
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoBackup
        '
        Me.CheckBoxAutoBackup.AutoSize = True
        Me.CheckBoxAutoBackup.Location = New System.Drawing.Point(191, 90)
        Me.CheckBoxAutoBackup.Name = "CheckBoxAutoBackup"
        Me.CheckBoxAutoBackup.Size = New System.Drawing.Size(125, 17)
        Me.CheckBoxAutoBackup.TabIndex = 12
        Me.CheckBoxAutoBackup.Text = "Auto Backup On Exit"
        Me.CheckBoxAutoBackup.UseVisualStyleBackColor = True
        '
        'fBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(346, 313)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fBackup"
        Me.Text = "Backup & Restore"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxTargetFolder As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonBackup As System.Windows.Forms.Button
    Friend WithEvents ButtonBrowseTargetFolder As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonBrowseSourceFile As System.Windows.Forms.Button
    Friend WithEvents ButtonRestore As System.Windows.Forms.Button
    Friend WithEvents TextBoxSourceFile As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialogTarget As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialogSource As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAutoBackup As System.Windows.Forms.CheckBox
End Class
