<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMsg2
    Inherits fBase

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
        Me.LabelTips = New System.Windows.Forms.Label
        Me.CheckBoxDontShow = New System.Windows.Forms.CheckBox
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelTips
        '
        Me.LabelTips.Location = New System.Drawing.Point(12, 12)
        Me.LabelTips.Name = "LabelTips"
        Me.LabelTips.Size = New System.Drawing.Size(436, 240)
        Me.LabelTips.TabIndex = 0
        Me.LabelTips.Text = "Invoicer tips" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "1. Choose the customer, a project or (All), and a date range or ""Show all"". Then click ""Show Activity"" to list the tasks with activity not linked to any invoice yet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. Select a task in the list and click ""Add new linked item"": it becomes an invoice line with its time and rate. Tick ""Include Daily Hours"" to list the hours of each day in the line's description." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. ""Add new empty item"" adds a line to fill in by hand. Lines can be moved up and down or deleted." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4. Saving the invoice flags the linked activity as invoiced, so it is not listed again. Deleting a linked line or the invoice frees its activity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "5. The taxes and notes of a saved invoice become the defaults of the next new invoice. Save the invoice before printing it; use ""Find invoices"" to open an earlier one."
        '
        'CheckBoxDontShow
        '
        Me.CheckBoxDontShow.AutoSize = True
        Me.CheckBoxDontShow.Checked = My.MySettings.Default.fDontShowMsg2
        Me.CheckBoxDontShow.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "fDontShowMsg2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDontShow.Location = New System.Drawing.Point(15, 266)
        Me.CheckBoxDontShow.Name = "CheckBoxDontShow"
        Me.CheckBoxDontShow.Size = New System.Drawing.Size(166, 17)
        Me.CheckBoxDontShow.TabIndex = 1
        Me.CheckBoxDontShow.Text = "Don't show this message again"
        Me.CheckBoxDontShow.UseVisualStyleBackColor = True
        '
        'ButtonOk
        '
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Location = New System.Drawing.Point(373, 262)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOk.TabIndex = 2
        Me.ButtonOk.Text = "OK"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'fMsg2
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.ButtonOk
        Me.ClientSize = New System.Drawing.Size(460, 297)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.CheckBoxDontShow)
        Me.Controls.Add(Me.LabelTips)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fMsg2"
        Me.Text = "Invoicer Tips"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelTips As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDontShow As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
End Class
