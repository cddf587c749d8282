<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fActivityUpdate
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
        Me.LabelDate = New System.Windows.Forms.Label
        Me.DateTimePickerDate = New System.Windows.Forms.DateTimePicker
        Me.LabelTime = New System.Windows.Forms.Label
        Me.DateTimePickerTime = New System.Windows.Forms.DateTimePicker
        Me.LabelDuration = New System.Windows.Forms.Label
        Me.NumericUpDownHours = New System.Windows.Forms.NumericUpDown
        Me.LabelHours = New System.Windows.Forms.Label
        Me.NumericUpDownMin = New System.Windows.Forms.NumericUpDown
        Me.LabelMin = New System.Windows.Forms.Label
        Me.NumericUpDownSec = New System.Windows.Forms.NumericUpDown
        Me.LabelSec = New System.Windows.Forms.Label
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        CType(Me.NumericUpDownHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelDate
        '
        Me.LabelDate.AutoSize = True
        Me.LabelDate.Location = New System.Drawing.Point(12, 16)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(30, 13)
        Me.LabelDate.TabIndex = 0
        Me.LabelDate.Text = "Date"
        '
        'DateTimePickerDate
        '
        Me.DateTimePickerDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerDate.Location = New System.Drawing.Point(80, 12)
        Me.DateTimePickerDate.Name = "DateTimePickerDate"
        Me.DateTimePickerDate.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePickerDate.TabIndex = 1
        '
        'LabelTime
        '
        Me.LabelTime.AutoSize = True
        Me.LabelTime.Location = New System.Drawing.Point(12, 42)
        Me.LabelTime.Name = "LabelTime"
        Me.LabelTime.Size = New System.Drawing.Size(51, 13)
        Me.LabelTime.TabIndex = 2
        Me.LabelTime.Text = "Start time"
        '
        'DateTimePickerTime
        '
        Me.DateTimePickerTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePickerTime.Location = New System.Drawing.Point(80, 38)
        Me.DateTimePickerTime.Name = "DateTimePickerTime"
        Me.DateTimePickerTime.ShowUpDown = True
        Me.DateTimePickerTime.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePickerTime.TabIndex = 3
        '
        'LabelDuration
        '
        Me.LabelDuration.AutoSize = True
        Me.LabelDuration.Location = New System.Drawing.Point(12, 68)
        Me.LabelDuration.Name = "LabelDuration"
        Me.LabelDuration.Size = New System.Drawing.Size(47, 13)
        Me.LabelDuration.TabIndex = 4
        Me.LabelDuration.Text = "Duration"
        '
        'NumericUpDownHours
        '
        Me.NumericUpDownHours.Location = New System.Drawing.Point(80, 64)
        Me.NumericUpDownHours.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownHours.Name = "NumericUpDownHours"
        Me.NumericUpDownHours.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownHours.TabIndex = 5
        '
        'LabelHours
        '
        Me.LabelHours.AutoSize = True
        Me.LabelHours.Location = New System.Drawing.Point(122, 68)
        Me.LabelHours.Name = "LabelHours"
        Me.LabelHours.Size = New System.Drawing.Size(13, 13)
        Me.LabelHours.TabIndex = 6
        Me.LabelHours.Text = "h"
        '
        'NumericUpDownMin
        '
        Me.NumericUpDownMin.Location = New System.Drawing.Point(140, 64)
        Me.NumericUpDownMin.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownMin.Name = "NumericUpDownMin"
        Me.NumericUpDownMin.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownMin.TabIndex = 7
        '
        'LabelMin
        '
        Me.LabelMin.AutoSize = True
        Me.LabelMin.Location = New System.Drawing.Point(182, 68)
        Me.LabelMin.Name = "LabelMin"
        Me.LabelMin.Size = New System.Drawing.Size(23, 13)
        Me.LabelMin.TabIndex = 8
        Me.LabelMin.Text = "min"
        '
        'NumericUpDownSec
        '
        Me.NumericUpDownSec.Location = New System.Drawing.Point(210, 64)
        Me.NumericUpDownSec.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownSec.Name = "NumericUpDownSec"
        Me.NumericUpDownSec.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownSec.TabIndex = 9
        '
        'LabelSec
        '
        Me.LabelSec.AutoSize = True
        Me.LabelSec.Location = New System.Drawing.Point(252, 68)
        Me.LabelSec.Name = "LabelSec"
        Me.LabelSec.Size = New System.Drawing.Size(12, 13)
        Me.LabelSec.TabIndex = 10
        Me.LabelSec.Text = "s"
        '
        'ButtonOk
        '
        Me.ButtonOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOk.Location = New System.Drawing.Point(108, 100)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOk.TabIndex = 11
        Me.ButtonOk.Text = "OK"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(189, 100)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 12
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'fActivityUpdate
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(276, 135)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.LabelSec)
        Me.Controls.Add(Me.NumericUpDownSec)
        Me.Controls.Add(Me.LabelMin)
        Me.Controls.Add(Me.NumericUpDownMin)
        Me.Controls.Add(Me.LabelHours)
        Me.Controls.Add(Me.NumericUpDownHours)
        Me.Controls.Add(Me.LabelDuration)
        Me.Controls.Add(Me.DateTimePickerTime)
        Me.Controls.Add(Me.LabelTime)
        Me.Controls.Add(Me.DateTimePickerDate)
        Me.Controls.Add(Me.LabelDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fActivityUpdate"
        Me.Text = "Activity"
        CType(Me.NumericUpDownHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelTime As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelDuration As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownHours As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelHours As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelMin As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSec As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelSec As System.Windows.Forms.Label
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
