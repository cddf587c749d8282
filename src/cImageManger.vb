' Converts images between byte arrays and bitmaps and fills the icon table from a folder of PNG
' files. ImageToByte loads a file, scales it so its longer side fits a limit and encodes it in the
' format its extension names. LoadInitialIcons stores each file's bytes at 48 pixels, and
' ByteToImage turns stored bytes back into a Bitmap.
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.Math


Public Class cImageManger

    ''' <summary>
    ''' Returns Nothing for Nothing input. The bitmap is copied out of the stream-backed one so the
    ''' result stays usable after the memory stream is disposed.
    ''' </summary>
    Public Shared Function ByteToImage(ByVal data As Byte()) As Bitmap
        Dim oMs As New MemoryStream

        If data Is Nothing Then
            Return Nothing
        End If

        oMs.Write(data, 0, data.Length)
        oMs.Position = 0

        Using bmpTmp As New Bitmap(oMs)
            ByteToImage = New Bitmap(bmpTmp)
        End Using
        oMs.Dispose()
    End Function

    Public Shared Function ImageToByte(ByVal filePath As String, ByVal maxImgSide As Integer) As Byte()
        Dim oBitmap As Bitmap
        Dim oMs As New MemoryStream
        Dim oBR As BinaryReader
        Dim i As Integer
        Dim iRatio As Double
        Dim imgByte As Byte()
        Dim imgFormat As Imaging.ImageFormat

        Try
            ' The format is chosen from the last three letters of the file name, so .jpeg ends in
            ' peg and is rejected.
            Select Case Microsoft.VisualBasic.Right(My.Computer.FileSystem.GetName(filePath), 3).ToLower
                Case "png"
                    imgFormat = Imaging.ImageFormat.Png
                Case "jpg"
                    imgFormat = Imaging.ImageFormat.Jpeg
                Case "bmp"
                    imgFormat = Imaging.ImageFormat.Bmp
                Case "gif"
                    imgFormat = Imaging.ImageFormat.Gif
                Case Else
                    Throw New Exception("File extension not supported")
            End Select

            ' Copying into a new Bitmap lets the source Image be disposed, which releases the file
            ' that FromFile holds open.
            Using imgSrc As Image = Image.FromFile(filePath)
                oBitmap = New Bitmap(imgSrc)
            End Using

            'Resize Bitmap
            i = CInt(IIf(oBitmap.Height >= oBitmap.Width, oBitmap.Height, oBitmap.Width))
            ' For 800 by 600 with a limit of 48, the ratio is 48/800 = 0.06, giving 48 by 36.
            ' Smaller images keep ratio 1 but are still redrawn.
            If i >= maxImgSide Then
                iRatio = maxImgSide / i
            Else
                iRatio = 1
            End If
            Dim bmpTmp As Bitmap = oBitmap
            oBitmap = New Bitmap(oBitmap, CInt(oBitmap.Width * iRatio), CInt(oBitmap.Height * iRatio))
            bmpTmp.Dispose()

            oBitmap.Save(oMs, imgFormat)
            oBR = New BinaryReader(oMs)
            oBR.BaseStream.Position = 0
            imgByte = oBR.ReadBytes(CInt(oMs.Length))
            Return imgByte

        Catch ex As Exception
            Throw (ex)
        Finally
            If Not IsNothing(oBitmap) Then
                oBitmap.Dispose()
            End If
            If Not IsNothing(oBR) Then
                oBR.Close()
            End If
            If Not IsNothing(oMs) Then
                oMs.Close()
            End If
        End Try

    End Function

    Public Shared Sub LoadInitialIcons(ByVal path As String, ByVal con As SQLite.SQLiteConnection)

        Dim cmd As New SQLite.SQLiteCommand("insert into icon (icon_id,name,icon,is_can_delete) values " & _
                                            "(@iconId,@name,@icon,0)", con)

        Dim numFiles As Integer = 0
        Dim cName As String
        Dim cId As Integer
        Try
            For Each aFile As String In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchTopLevelOnly, "*.png")
                numFiles += 1
                ' Example: page_next_48.png loses _48, .png and the underscores, becoming
                ' pagenext, which maps to delivered with id 1001.
                cName = My.Computer.FileSystem.GetName(aFile)
                cName = cName.Replace("_48", "")
                cName = cName.Replace(".png", "")
                cName = cName.Replace("_", "")
                ' Other files take the running file count as id. The count also advances for the
                ' five renamed files, so their numbers are skipped.
                cId = numFiles

                Select Case cName.ToLower
                    Case "page"
                        cName = "open"
                        cId = 1000
                    Case "pagenext"
                        cName = "delivered"
                        cId = 1001
                    Case "pageedit"
                        cName = "billed"
                        cId = 1002
                    Case "pagesearch"
                        cName = "paid"
                        cId = 1003
                    Case "pageaccept"
                        cName = "closed"
                        cId = 1004
                End Select

                ' One command serves every file, so its bindings are cleared on each pass.
                cmd.Parameters.Clear()
                cmd.Parameters.Add(New SQLite.SQLiteParameter("@iconId", cId))
                cmd.Parameters.Add(New SQLite.SQLiteParameter("@name", cName))
                cmd.Parameters.Add(New SQLite.SQLiteParameter("@icon", ImageToByte(aFile, 48)))

                cmd.ExecuteNonQuery()
            Next
        Finally
            ' The command is disposed even if an image load or an insert throws, and the exception
            ' still reaches the caller.
            cmd.Dispose()
        End Try

    End Sub


End Class
