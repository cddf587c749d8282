''' <summary>
''' Start date, start time and duration of one activity record. fProject fills the controls,
''' shows the dialog and reads them back when it returns OK.
''' </summary>
Public Class fActivityUpdate

    Private Sub fActivityUpdate_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Mono's NumericUpDown counts the first change of its text after it last set the text
        ' itself (even to the same text) as its own, so a value typed in one keystroke never
        ' reaches Value. Each box takes the value it shows, kept within its limits.
        For Each box As NumericUpDown In New NumericUpDown() {NumericUpDownHours, NumericUpDownMin, NumericUpDownSec}
            box.Value = Math.Max(box.Minimum, Math.Min(box.Maximum, Val(box.Text)))
        Next
    End Sub

End Class
