''' <summary>
''' Start date, start time and duration of one activity record. fProject fills the controls,
''' shows the dialog and reads them back when it returns OK.
''' </summary>
Public Class fActivityUpdate

    Private Sub fActivityUpdate_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Enter closes the dialog without leaving a box, so each box takes the value it shows here.
        For Each box As NumericUpDown In New NumericUpDown() {NumericUpDownHours, NumericUpDownMin, NumericUpDownSec}
            gTakeShownValue(box)
        Next
    End Sub

End Class
