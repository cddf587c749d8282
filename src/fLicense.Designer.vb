<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fLicense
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
        Me.components = New System.ComponentModel.Container()
        Me.LabelStatus = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxSerial = New System.Windows.Forms.TextBox()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxLicActions = New System.Windows.Forms.GroupBox()
        Me.RadioButtonPurchaseNow = New System.Windows.Forms.RadioButton()
        Me.ButtonGo = New System.Windows.Forms.Button()
        Me.RadioButtonGetPurchasedKey = New System.Windows.Forms.RadioButton()
        Me.RadioButtonExtend = New System.Windows.Forms.RadioButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonViewLIc = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxLicActions.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelStatus
        '
        Me.LabelStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelStatus.Location = New System.Drawing.Point(28, 28)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(286, 88)
        Me.LabelStatus.TabIndex = 1
        Me.LabelStatus.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Serial #:"
        '
        'TextBoxSerial
        '
        Me.TextBoxSerial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSerial.Location = New System.Drawing.Point(80, 119)
        Me.TextBoxSerial.Multiline = True
        Me.TextBoxSerial.Name = "TextBoxSerial"
        Me.TextBoxSerial.ReadOnly = True
        Me.TextBoxSerial.Size = New System.Drawing.Size(234, 35)
        Me.TextBoxSerial.TabIndex = 1
        '
        'ButtonOk
        '
        Me.ButtonOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOk.Location = New System.Drawing.Point(242, 370)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(107, 23)
        Me.ButtonOk.TabIndex = 0
        Me.ButtonOk.Text = "Thank You!"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelStatus)
        Me.GroupBox1.Controls.Add(Me.TextBoxSerial)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(337, 168)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current License Status"
        '
        'GroupBoxLicActions
        '
        Me.GroupBoxLicActions.Controls.Add(Me.RadioButtonPurchaseNow)
        Me.GroupBoxLicActions.Controls.Add(Me.ButtonGo)
        Me.GroupBoxLicActions.Controls.Add(Me.RadioButtonGetPurchasedKey)
        Me.GroupBoxLicActions.Controls.Add(Me.RadioButtonExtend)
        Me.GroupBoxLicActions.Location = New System.Drawing.Point(12, 186)
        Me.GroupBoxLicActions.Name = "GroupBoxLicActions"
        Me.GroupBoxLicActions.Size = New System.Drawing.Size(337, 159)
        Me.GroupBoxLicActions.TabIndex = 4
        Me.GroupBoxLicActions.TabStop = False
        Me.GroupBoxLicActions.Text = "License Actions (Internet Connection Needed)"
        '
        'RadioButtonPurchaseNow
        '
        Me.RadioButtonPurchaseNow.AutoSize = True
        Me.RadioButtonPurchaseNow.Checked = True
        Me.RadioButtonPurchaseNow.Location = New System.Drawing.Point(31, 77)
        Me.RadioButtonPurchaseNow.Name = "RadioButtonPurchaseNow"
        Me.RadioButtonPurchaseNow.Size = New System.Drawing.Size(138, 17)
        Me.RadioButtonPurchaseNow.TabIndex = 8
        Me.RadioButtonPurchaseNow.TabStop = True
        Me.RadioButtonPurchaseNow.Text = "Purchase a license now"
        Me.RadioButtonPurchaseNow.UseVisualStyleBackColor = True
        '
        'ButtonGo
        '
        Me.ButtonGo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonGo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonGo.ImageKey = "(none)"
        Me.ButtonGo.Location = New System.Drawing.Point(247, 100)
        Me.ButtonGo.Name = "ButtonGo"
        Me.ButtonGo.Size = New System.Drawing.Size(84, 53)
        Me.ButtonGo.TabIndex = 7
        Me.ButtonGo.Text = "Go  "
        Me.ButtonGo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonGo.UseVisualStyleBackColor = True
        '
        'RadioButtonGetPurchasedKey
        '
        Me.RadioButtonGetPurchasedKey.AutoSize = True
        Me.RadioButtonGetPurchasedKey.Location = New System.Drawing.Point(31, 54)
        Me.RadioButtonGetPurchasedKey.Name = "RadioButtonGetPurchasedKey"
        Me.RadioButtonGetPurchasedKey.Size = New System.Drawing.Size(276, 17)
        Me.RadioButtonGetPurchasedKey.TabIndex = 6
        Me.RadioButtonGetPurchasedKey.Text = "I already purchased a license. Download my key now"
        Me.RadioButtonGetPurchasedKey.UseVisualStyleBackColor = True
        '
        'RadioButtonExtend
        '
        Me.RadioButtonExtend.AutoSize = True
        Me.RadioButtonExtend.Location = New System.Drawing.Point(31, 31)
        Me.RadioButtonExtend.Name = "RadioButtonExtend"
        Me.RadioButtonExtend.Size = New System.Drawing.Size(115, 17)
        Me.RadioButtonExtend.TabIndex = 5
        Me.RadioButtonExtend.Text = "Extend my trial time"
        Me.RadioButtonExtend.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(40, 40)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ButtonViewLIc
        '
        Me.ButtonViewLIc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonViewLIc.Location = New System.Drawing.Point(12, 369)
        Me.ButtonViewLIc.Name = "ButtonViewLIc"
        Me.ButtonViewLIc.Size = New System.Drawing.Size(107, 23)
        Me.ButtonViewLIc.TabIndex = 7
        Me.ButtonViewLIc.Text = "License Agreement"
        Me.ButtonViewLIc.UseVisualStyleBackColor = True
        '
        'fLicense
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(361, 405)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonViewLIc)
        Me.Controls.Add(Me.GroupBoxLicActions)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fLicense"
        Me.Text = "License"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxLicActions.ResumeLayout(False)
        Me.GroupBoxLicActions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSerial As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxLicActions As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonExtend As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonGetPurchasedKey As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonViewLIc As System.Windows.Forms.Button
    Friend WithEvents ButtonGo As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents RadioButtonPurchaseNow As System.Windows.Forms.RadioButton
End Class
