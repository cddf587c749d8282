' Styles the splash form when it loads by colouring its labels and showing the application
' version, and fills Panel1 with a vertical white-to-light-gray gradient each time it repaints.
Imports System.Drawing.Drawing2D

Public Class fSplash

    Private Sub fSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Each hex string is parsed in base 16 into one ARGB integer for Color.FromArgb.
        Me.LabelTask.ForeColor = Color.FromArgb(Convert.ToInt32("FFE0692A", 16))
        Me.LabelSimple.ForeColor = Color.FromArgb(Convert.ToInt32("FF737373", 16))
        Me.LabelTimer.ForeColor = Color.FromArgb(Convert.ToInt32("FF737373", 16))
        Me.LabelVersion.ForeColor = Color.FromArgb(Convert.ToInt32("FF737373", 16))

        Dim major As String = My.Application.Info.Version.Major.ToString
        Dim minor As String = My.Application.Info.Version.Minor.ToString
        Me.LabelVersion.Text = major & "." & minor


    End Sub


    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' The brush is rebuilt on every paint.
        Dim panelBrush As Brush = New LinearGradientBrush(Me.Panel1.Bounds, Color.White, Color.LightGray, LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(panelBrush, Me.Panel1.Bounds)
        panelBrush.Dispose()
    End Sub
End Class
