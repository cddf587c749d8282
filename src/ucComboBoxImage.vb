''' <summary>
''' Owner-drawn combo whose items are rows with icon_id and the DisplayMember column, such as
''' project_status rows: each item is drawn with its icon beside its name. The icons are read
''' through Connection, once per icon_id.
''' </summary>
Public Class ucComboBoxImage
    Inherits ComboBox

    Private mConnection As SQLite.SQLiteConnection
    Private mIcons As New Dictionary(Of Long, Image)

    Public Property Connection() As SQLite.SQLiteConnection
        Get
            Return mConnection
        End Get
        Set(ByVal value As SQLite.SQLiteConnection)
            mConnection = value
        End Set
    End Property

    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        e.DrawBackground()

        If e.Index >= 0 Then
            Dim item As Object = Items(e.Index)
            Dim side As Integer = e.Bounds.Height
            Dim img As Image = GetIcon(CLng(CType(item, DataRowView).Item("icon_id")))

            If img IsNot Nothing Then
                e.Graphics.DrawImage(img, e.Bounds.Left, e.Bounds.Top, side, side)
            End If
            Using textBrush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(GetItemText(item), e.Font, textBrush, e.Bounds.Left + side + 2, e.Bounds.Top)
            End Using
        End If

        e.DrawFocusRectangle()
        MyBase.OnDrawItem(e)
    End Sub

    Private Function GetIcon(ByVal iconId As Long) As Image
        If Not mIcons.ContainsKey(iconId) Then
            If mConnection Is Nothing Then Return Nothing

            Dim cmd As New SQLite.SQLiteCommand("select icon from icon where icon_id = @iconId", mConnection)
            cmd.Parameters.Add(New SQLite.SQLiteParameter("@iconId", iconId))
            Dim data As Object = cmd.ExecuteScalar()
            cmd.Dispose()

            ' No row or a null icon is kept as Nothing, so the name is drawn alone.
            If data Is Nothing OrElse IsDBNull(data) Then
                mIcons(iconId) = Nothing
            Else
                mIcons(iconId) = cImageManger.ByteToImage(CType(data, Byte()))
            End If
        End If

        Return mIcons(iconId)
    End Function

End Class
