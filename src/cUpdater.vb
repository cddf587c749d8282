Imports System.Net
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading.ThreadPool
Imports System.Diagnostics
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core

''' <summary>
''' Check for update
''' </summary>
Public Class cUpdater

    Private Const mUrlping As String = "www.vendor-site.example"
    Private Const mUrlHome As String = "http://www.vendor-site.example/"
    ''' <summary>
    ''' The endpoint answers with the patch download URL, or with empty text when there is nothing
    ''' to fetch.
    ''' </summary>
    Private Const mUrlCheckPatch As String = "http://www.vendor-site.example/checkupdate.aspx"
    Private Const mUrlDownloadKey As String = "http://www.vendor-site.example/GetPurchasedKey.aspx"
    Private Const mUrlExtendKey As String = "http://www.vendor-site.example/ExtendKey.aspx"
    Private Const mUrlContactUs As String = "http://www.vendor-site.example/FeedBack.aspx"
    Private Const mUrlHelp As String = "http://www.vendor-site.example/Help.aspx"
    Private Const mUrlBuy As String = "http://www.vendor-site.example/Buy.aspx"

    ''' <summary>
    ''' Sends the install date as eight digits in the inst parameter: year, then month, then day.
    ''' </summary>
    Private Const mDateFormat = "yyyyMMdd"
    ''' <summary>
    ''' Shared between DownloadAvailablePatch and DownloadFileCompleted; it holds the local file
    ''' name of the patch being fetched.
    ''' </summary>
    Private Shared fileDownloaded As String

    ''' <summary>
    ''' Patch folder under the application directory; run.inst records the downloaded archive's
    ''' name, and updt.exe is looked for there after extraction.
    ''' </summary>
    Private Shared mIntallFolder As String = My.Application.Info.DirectoryPath & "\patch"
    Private Shared mInstallInfoFile As String = mIntallFolder & "\" & "run.inst"
    Private Shared mInstallExeFile As String = mIntallFolder & "\" & "updt.exe"

    ''' <summary>
    ''' download any patch avaialble
    ''' </summary>
    Public Overloads Shared Function DownloadAvailablePatch(ByVal serial As String, _
                                                    ByVal curVer As String, _
                                                    ByVal profession As String, _
                                                    ByVal instDt As DateTime, _
                                                    ByVal email As String, _
                                                    ByVal prevSerial As String) As Boolean

        ' True means either that no patch was offered or that an asynchronous download has
        ' started; False covers no network, an unusable URL, an old copy that cannot be deleted,
        ' or any exception.
        Dim params As String = buildParamString(serial, curVer, profession, instDt, email, prevSerial)
        Dim dowloader As New WebClient

        If Not IsServerAvailable() Then Return False

        Dim urlFilePatch As String

        Try

            If Not System.IO.Directory.Exists(mIntallFolder) Then System.IO.Directory.CreateDirectory(mIntallFolder)

            ' Failures inside GetWebResponseString are not caught there, so they reach the Catch
            ' below and give False.
            urlFilePatch = GetWebResponseString(mUrlCheckPatch, params).Trim

            ' An empty answer means there is no patch, which counts as success.
            If urlFilePatch.Length = 0 Then Return True

            Dim uri As New System.Uri(urlFilePatch)

            If uri.AbsolutePath.Trim.Length <= 0 Then Return False

            ' The last path segment becomes the local name; for example, a path of /files/p12.zip
            ' gives p12.zip.
            fileDownloaded = uri.Segments(uri.Segments.Length - 1)

            ' A leftover copy is removed first; if it is locked, the call gives up and returns
            ' False.
            If IO.File.Exists(mIntallFolder & "\" & fileDownloaded) Then
                Try
                    IO.File.Delete(mIntallFolder & "\" & fileDownloaded)
                Catch ex As Exception
                    Return False
                End Try
            End If

            AddHandler dowloader.DownloadFileCompleted, AddressOf DownloadFileCompleted

            ' Returns at once; the result is handled in DownloadFileCompleted. An invalid URL
            ' throws earlier, when the Uri is created, and ends in False.
            dowloader.DownloadFileAsync(uri, mIntallFolder & "\" & fileDownloaded)

        Catch ex As Exception

            Return False

        Finally

        End Try

        Return True

    End Function
    ''' <summary>
    ''' Patch downloaded - update the run.inst file with name of the patch
    ''' runPatch command will start it
    ''' </summary>
    Private Shared Sub DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

        ' A failed or cancelled download writes nothing to run.inst, so no update is recorded as
        ' pending.
        If e.Error IsNot Nothing OrElse e.Cancelled Then Exit Sub

        ' Only the file name is stored; UpdatePending and InstallDownloadedPatch rebuild the full
        ' path from the patch folder.
        IO.File.WriteAllText(mInstallInfoFile, fileDownloaded)

        RunPendingUpdate(True)

    End Sub
    ''' <summary>
    ''' run any patch that is pending
    ''' </summary>
    Public Overloads Shared Sub RunPendingUpdate(ByVal askUser As Boolean)


        Dim curVer As String = My.Application.Info.Version.ToString

        ' When askUser is False, a pending patch installs without a prompt; when it is True and
        ' nothing is pending, the user is told so.
        If UpdatePending() Then
            Dim msgRes As MsgBoxResult = MsgBoxResult.Yes
            If askUser Then msgRes = MsgBox("There is a patch ready for " & My.Application.Info.ProductName & gNL & _
                                            "The application needs to restart to apply the update " & gNL & _
                                            "Would you like to proceed?", vbQuestion + vbYesNo)
            If msgRes = MsgBoxResult.Yes Then
                ' Tasks are paused first because a successful install ends the application.
                gTaskRunner.PauseCurrentTasks()
                InstallDownloadedPatch(curVer)
            End If
        ElseIf askUser Then
            MsgBox("No updates available")
        End If

    End Sub
    ''' <summary>
    ''' check if file to instal exists
    ''' </summary>
    Public Shared Function UpdatePending() As Boolean
        If Not IO.File.Exists(mInstallInfoFile) Then Return False
        ' Both the record file and the archive it names must exist.
        If Not IO.File.Exists(mIntallFolder & "\" & IO.File.ReadAllText(mInstallInfoFile)) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' install any pending patch.
    ''' </summary>
    ''' <remarks>exe will choose which version to install</remarks>
    Public Shared Sub InstallDownloadedPatch(ByVal curVer As String)


        Try

            ' Checked again because this method is public and can be called directly.
            If Not UpdatePending() Then Exit Sub

            Dim pFilseToZip As String = mIntallFolder & "\" & IO.File.ReadAllText(mInstallInfoFile)

            Dim fz As New FastZip
            ' Unpacks into the patch folder itself, with an empty file filter.
            fz.ExtractZip(pFilseToZip, mIntallFolder, "")

            If IO.File.Exists(mInstallExeFile) Then
                ' The installer receives the running version as its argument, and End then stops
                ' this application at once.
                Process.Start(mInstallExeFile, curVer)
                End
            End If

        Catch ex As Exception
            ' Any failure in reading, extracting or launching is shown to the user, and the
            ' application keeps running.
            MsgBox("The update could not be installed." & gNL & "Error:" & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Public Shared Function DownloadKey(ByVal extendOnly As Boolean, _
                                       ByVal serial As String, _
                                       ByVal version As String, _
                                       ByVal profession As String, _
                                       ByVal instDt As DateTime, _
                                       ByVal email As String) As String

        Dim results As String
        ' Built without prevSerial, so no prevs field is sent.
        Dim params As String = buildParamString(serial, version, profession, instDt, email)

        ' Unlike DownloadAvailablePatch, a missing network is reported by an exception.
        If Not IsServerAvailable() Then Throw New Exception("Server not available")

        Dim url As String

        If extendOnly Then
            url = mUrlExtendKey
        Else
            url = mUrlDownloadKey
        End If

        ' Web errors are not caught here and reach the caller; the trimmed response body is
        ' returned as it is.
        results = GetWebResponseString(url, params).Trim

        Return results

    End Function


    ''' <summary>
    ''' Posts params as a UTF-8 form body and returns the response body decoded as UTF-8; request
    ''' and response errors propagate, because the Try has only a Finally.
    ''' </summary>
    Private Shared Function GetWebResponseString(ByVal url As String, ByVal params As String) As String
        Dim Results As String
        Dim w As New WebClient
        Results = String.Empty

        params = params.Trim()

        Try

            Dim request As HttpWebRequest = WebRequest.Create(url)
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            ' The value is in milliseconds, so 10000 is ten seconds.
            request.Timeout = 10000

            '' Populate for posts with values
            Dim reqBody As Byte() = System.Text.Encoding.UTF8.GetBytes(params)
            ' Set from the byte count rather than the character count, because multi-byte
            ' characters in params take more than one byte each.
            request.ContentLength = reqBody.Length

            Using reqStream As Stream = request.GetRequestStream()

                '' Send the request
                reqStream.Write(reqBody, 0, reqBody.Length)
                reqStream.Close()
            End Using

            '' Retrieve the response
            Using resp As WebResponse = request.GetResponse()
                Dim respStream As Stream = resp.GetResponseStream()
                Using reader As New StreamReader(respStream, System.Text.Encoding.UTF8)
                    Results = reader.ReadToEnd()
                End Using
                resp.Close()
            End Using

        Finally
            w.Dispose()
        End Try

        Return Results

    End Function

    ''' <summary>
    '''  check if server is avaialble
    ''' </summary>
    Private Shared Function IsServerAvailable() As Boolean

        ' Checks only that a network connection is present; the server itself is never contacted.
        If Not My.Computer.Network.IsAvailable() Then Return False

        Return True

    End Function

    ''' <summary>
    ''' Joins the decimal value of each hash byte with no separators, so bytes 1 and 255 give
    ''' "1255", and compares that string exactly with the file text, so any extra whitespace in the
    ''' file gives False.
    ''' </summary>
    Private Function ValidateMD5CheckSum(ByVal exeFilePath As String, ByVal chksumPath As String) As Boolean

        Dim exeBuffer As Byte()
        Dim exeHash As Byte()
        Dim exeHashString As String
        Dim chkStoredChk As String

        Dim md5Obj As New MD5CryptoServiceProvider

        exeBuffer = System.IO.File.ReadAllBytes(exeFilePath)
        exeHash = md5Obj.ComputeHash(exeBuffer)

        exeHashString = String.Empty

        For Each hashbyte As Byte In exeHash
            exeHashString = exeHashString + hashbyte.ToString()
        Next

        chkStoredChk = IO.File.ReadAllText(chksumPath)

        If exeHashString = chkStoredChk Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' navigate to url help page
    ''' </summary>
    Public Shared Sub goToUrlHelp(ByVal serial As String)

        ' Passes the running version and the serial as query fields, appended as they are.
        System.Diagnostics.Process.Start("xdg-open", "http://www.vendor-site.example/Help.aspx" & _
                                         "?" & _
                                         "ver=" & My.Application.Info.Version.ToString & _
                                         "&" & _
                                         "s=" & serial)

    End Sub
    ''' <summary>
    ''' navigate to url feedback page
    ''' </summary>
    Public Shared Sub goToUrlContactUs(ByVal serial As String)
        ' Empty comments still produce an empty c field.
        goToUrlContactUs(serial, "")
    End Sub
    ''' <summary>
    ''' navigate to url feedback page
    ''' </summary>
    Public Shared Sub goToUrlContactUs(ByVal serial As String, ByVal comments As String)

        Dim params As String


        Dim q1 As String = "?s=" & serial
        ' Escaping keeps spaces, ampersands and similar characters in comments from breaking the
        ' query string.
        Dim q2 As String = "&c=" & Uri.EscapeDataString(comments)
        params = q1 & q2

        Try

            System.Diagnostics.Process.Start("xdg-open", mUrlContactUs & params)

        Catch ex As Exception

            MsgBox("An error occurred trying to connect to the Internet." & gNL & _
                   "Please, make sure you have Internet access and try again", MsgBoxStyle.Exclamation)

        End Try

    End Sub
    ''' <summary>
    ''' navigate to url buy page
    ''' </summary>
    Public Overloads Shared Sub goToUrlBuy(ByVal serial As String, ByVal version As String, ByVal profession As String, ByVal instDt As DateTime, ByVal email As String)

        ' The same field string that is posted to the server is used here as the query string.
        Dim params As String = buildParamString(serial, version, profession, instDt, email)

        Try

            System.Diagnostics.Process.Start("xdg-open", mUrlBuy & "?" & params)

        Catch ex As Exception

            MsgBox("An error occurred trying to connect to the Internet." & gNL & _
                   "Please, make sure you have Internet access and try again", MsgBoxStyle.Exclamation)

        End Try

    End Sub

    Private Overloads Shared Function buildParamString(ByVal serial As String, _
                                                       ByVal version As String, _
                                                       ByVal profession As String, _
                                                       ByVal instDt As DateTime, _
                                                       ByVal email As String) As String

        ' An empty prevSerial keeps the prevs field out of the result.
        Return buildParamString(serial, version, profession, instDt, email, "")

    End Function
    Private Overloads Shared Function buildParamString(ByVal serial As String, _
                                                       ByVal version As String, _
                                                       ByVal profession As String, _
                                                       ByVal instDt As DateTime, _
                                                       ByVal email As String, _
                                                       ByVal prevSerial As String) As String

        Dim params As String

        ' For example, serial A1, version 2.0, profession " Dev " and email x give
        ' s=A1&ver=2.0&prof=Dev&inst= followed by eight digits and &email=x; serial and version
        ' are not trimmed, and a Nothing profession or email throws.
        params = "s=" & serial & "&ver=" & version & "&prof=" & profession.Trim & "&inst=" & Format(instDt, mDateFormat) & "&email=" & email.Trim
        ' A prevSerial made only of spaces passes the length test and adds an empty prevs field.
        If prevSerial.Length > 0 Then params = params & "&prevs=" & prevSerial.Trim

        Return params

    End Function
End Class
