''' <summary>
''' Start date, start time and duration of one activity record. fProject fills the controls,
''' shows the dialog and reads them back when it returns OK.
''' </summary>
Public Class fActivityUpdate

End Class
