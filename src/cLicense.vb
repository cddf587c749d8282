Imports System.Security.Cryptography
Imports System.IO
Imports System.Xml
Imports System.Management

''' <summary>
''' Loads the license file once at construction and answers trial, expiry and full-version questions
''' from it. It also builds the machine serial number and can download and install a new key file.
''' </summary>
Public Class cLicense

    ''' <summary>
    ''' The integer values follow declaration order (Valid = 0 through FileMissing = 5).
    ''' LicStatusDec looks its text up by these numbers, so reordering the members changes the
    ''' descriptions shown.
    ''' </summary>
    Public Enum LicStatus
        Valid
        InvalidSerial
        InvalidSignature
        VersionMismatch
        CorruptLicFile
        FileMissing
    End Enum

    ''' <summary>
    ''' Filled by LoadLicense. When the file is missing or fails to parse, only Status (and possibly
    ''' File) is set and the other fields keep their defaults.
    ''' </summary>
    Public Structure LicDataStruct
        Public Licensee As String
        Public Version As String
        Public SerialNumber As String
        ''' <summary>
        ''' Licensed period in days, counted from the installation date. DaysLeft and isFullVersion
        ''' both read it.
        ''' </summary>
        Public Length As Integer
        Public Status As LicStatus
        Public File As String
    End Structure

    ''' <summary>
    ''' LoadLicense and DownloadKey both resolve this name against the application directory.
    ''' </summary>
    Public Const LIC_FILENAME As String = "stt.lic"
    Private Const LIC_XMLNODE_VERSION As String = "Version"
    Private Const LIC_XMLNODE_LICENSEE As String = "Licensee"
    Private Const LIC_XMLNODE_SERIAL As String = "SerialNumber"
    Private Const LIC_XMLNODE_LENGTH As String = "Length"
    Private Const LIC_XMLNODE_SIGNATURE As String = "Signature"
    Private Const LIC_XMLNODE_MESSAGE As String = "Message"
    Private Const LIC_SERIAL_PREFIX As String = "STT3-"
    Private Const LIC_OLD_SERIAL_PREFIX As String = "STT2-"
    ''' <summary>
    ''' Trial period in days, used by DaysLeft when no license file exists.
    ''' </summary>
    Private Const DEF_LIC_LENGTH As Integer = 30
    ''' <summary>
    ''' A relative path, so it resolves against the current working directory. Its creation time
    ''' acts as a lower bound for the current date in DaysLeft.
    ''' </summary>
    Private Const DUMB_FILE As String = "lic.stt"
    Private mLicenseData As LicDataStruct
    Private mCMDGetKeyInfo As SQLite.SQLiteCommand

    Private Const LIC_MAX_PROJECTS_FOR_TRIAL As Integer = 5
    Private Const LIC_MAX_TASK_ON_PRJECT_FOR_TRIAL As Integer = 15
    ''' <summary>
    ''' In hours. ReachedMaxTotalTasksTimeOnTrial compares the summed task time against this with a
    ''' strict greater-than.
    ''' </summary>
    Private Const LIC_MAX_TOTAL_HOURS_FOR_TRIAL As Integer = 160
    Private mCMDCountTimeAllTasks As SQLite.SQLiteCommand

    Private Const IS_TORVOTO_GREEK As Boolean = False
    Private Const LIC_SERIAL_PREFIX_PCMAGGREEK As String = "STT3-PCMGR-"

    ''' <summary>
    ''' Filled lazily on the first read of LicStatusDec.
    ''' </summary>
    Private mLicStatusDsc As New Generic.Dictionary(Of Integer, String)
    ''' <summary>
    ''' Date only, with the time removed by GetInstallationDate.
    ''' </summary>
    Private mInstallationDate As Date

    ''' <summary>
    ''' CreateSql must run first because GetInstallationDate executes mCMDGetKeyInfo. The license is
    ''' loaded here and is refreshed later only by DownloadKey.
    ''' </summary>
    Public Sub New()
        CreateSql()
        mLicenseData = LoadLicense()
        CreateDummyFile()
        mInstallationDate = GetInstallationDate()
    End Sub

    Private Sub CreateDummyFile()
        ' Defaulting to yesterday makes sure a missing marker gets written.
        Dim lDummyFileCreationDT As Date = Today.AddDays(-1)

        If My.Computer.FileSystem.FileExists(DUMB_FILE) Then
            lDummyFileCreationDT = My.Computer.FileSystem.GetFileInfo(DUMB_FILE).CreationTime
        End If

        ' Today is midnight, so the marker is rewritten only when it was created before today. For
        ' example, a file created yesterday at 15:00 is rewritten, while one created today at
        ' 09:00 is left alone.
        If lDummyFileCreationDT <= Today Then
            My.Computer.FileSystem.WriteAllText(DUMB_FILE, "", False)
        End If
    End Sub

    ''' <summary>
    ''' True for a valid full license, or while DaysLeft is still positive.
    ''' </summary>
    Public Function WorkAsFullVersion() As Boolean
        If Me.isFullVersion Then Return True

        If Me.DaysLeft > 0 Then Return True

        Return False
    End Function

    Private Function GetInstallationDate() As Date
        Dim lInstallationDate As Date

        ' Reads the app_config row for the current configuration id.
        Dim lRd As SQLite.SQLiteDataReader = mCMDGetKeyInfo.ExecuteReader

        If Not lRd.Read Then
            ' Fallback used when no configuration row exists.
            lInstallationDate = #1/1/2010#
        Else
            lInstallationDate = lRd.Item("installation_dt")
        End If
        lRd.Close()
        ' Drops the time of day so that the subtraction in DaysLeft works in whole days.
        lInstallationDate = New Date(lInstallationDate.Year, lInstallationDate.Month, lInstallationDate.Day)

        Return lInstallationDate
    End Function

    ''' <summary>
    ''' Returns 0 for any status other than Valid or FileMissing. A missing file gets the 30-day
    ''' default, and a valid license uses its own Length. The result is installation date + length −
    ''' reference date, rounded up.
    ''' </summary>
    Public Function DaysLeft() As Integer

        Dim lLicLenght = mLicenseData.Length
        If mLicenseData.Status = LicStatus.FileMissing Then
            lLicLenght = DEF_LIC_LENGTH
        ElseIf mLicenseData.Status <> LicStatus.Valid Then
            Return 0
        End If

        'initialize the dates
        CreateDummyFile()
        ' The marker exists at this point because CreateDummyFile has just run. If its creation
        ' time is later than today, that time becomes the reference date, so setting the clock
        ' back before the marker's creation does not add days.
        Dim currDate As Date = My.Computer.FileSystem.GetFileInfo(DUMB_FILE).CreationTime
        If Today > currDate Then currDate = Today

        ' Truncated to midnight to match mInstallationDate. Example: installed 1 March with length
        ' 30 and a reference date of 10 March gives 31 March − 10 March = 21.
        currDate = New Date(currDate.Year, currDate.Month, currDate.Day)

        'calc the days left
        Dim lDayLeft As Double = (mInstallationDate.AddDays(lLicLenght) - currDate).TotalDays

        ' Once the period has passed, the result is zero or negative, and WorkAsFullVersion treats
        ' any value ≤ 0 as expired.
        Return Math.Ceiling(lDayLeft)
    End Function

    ''' <summary>
    ''' A valid license counts as full only when its length is at least 365 × 50 = 18250 days.
    ''' Shorter valid licenses are time-limited and go through DaysLeft.
    ''' </summary>
    Public Function isFullVersion() As Boolean

        If mLicenseData.Status <> LicStatus.Valid Then Return False

        If mLicenseData.Length >= 365 * 50 Then
            Return True
        Else
            Return False
        End If

    End Function

    Public Function getMaxProjectsForTrial() As Integer
        Return LIC_MAX_PROJECTS_FOR_TRIAL
    End Function

    Public Function getMaxTaskOnProjectsForTrial() As Integer
        Return LIC_MAX_TASK_ON_PRJECT_FOR_TRIAL
    End Function
    'load the license
    Private Function LoadLicense() As LicDataStruct
        ' The path is the application directory plus "\" plus stt.lic.
        Return LoadLicense(My.Application.Info.DirectoryPath & "\" & LIC_FILENAME)
    End Function

    Private Function LoadLicense(ByVal licFileLoc As String) As LicDataStruct
        Dim licDoc As New XmlDocument
        ' With no resolver, Load does not fetch external resources that the document references.
        licDoc.XmlResolver = Nothing
        Dim retVal As New LicDataStruct

        'default value every time when we try to load the license file
        retVal.Status = LicStatus.FileMissing

        'it's missing
        If Not My.Computer.FileSystem.FileExists(licFileLoc) Then Return retVal
        ' From here on, any exception leaves the status at CorruptLicFile. That covers unreadable
        ' XML, a missing element (nodeList(0) is Nothing), a failed decryption or a non-numeric
        ' Length.
        retVal.Status = LicStatus.CorruptLicFile
        Try
            licDoc.Load(licFileLoc)
            retVal.File = licFileLoc
            Dim nodeList As XmlNodeList
            nodeList = licDoc.GetElementsByTagName(LIC_XMLNODE_SIGNATURE)

            nodeList = licDoc.GetElementsByTagName(LIC_XMLNODE_SERIAL)
            ' Each element's text is decrypted on its own by decryptKey.
            retVal.SerialNumber = decryptKey(nodeList(0).InnerText)

            nodeList = licDoc.GetElementsByTagName(LIC_XMLNODE_LICENSEE)
            retVal.Licensee = decryptKey(nodeList(0).InnerText)

            nodeList = licDoc.GetElementsByTagName(LIC_XMLNODE_VERSION)
            retVal.Version = decryptKey(nodeList(0).InnerText)

            nodeList = licDoc.GetElementsByTagName(LIC_XMLNODE_LENGTH)
            ' The decrypted string is converted implicitly to Integer, so a non-numeric value
            ' throws into the Catch.
            retVal.Length = decryptKey(nodeList(0).InnerText)
        Catch ex As Exception
            Return retVal
        End Try

        'validate the license
        retVal.Status = CheckLicData(retVal)

        ' Status comes from CheckLicData only when all four fields were decoded.
        Return retVal

    End Function

    'decrypting the key
    Private Function decryptKey(ByVal key As String) As String
        Dim keyDec = key
        Dim byteKeyEnc As Byte()
        Dim byteKeyDec As Byte()

        ' The input is comma-separated decimal byte values. For example, "12, 200,7," becomes {12,
        ' 200, 7}. Blank entries from trailing or doubled commas are skipped, and values outside
        ' 0–255 make Byte.Parse throw.
        Dim tmpArr() As String = keyDec.Split(",".ToCharArray)

        Dim lktmp As Generic.List(Of Byte) = New Generic.List(Of Byte)
        For Each bt As String In tmpArr
            If bt.Trim.Length > 0 Then
                lktmp.Add(Byte.Parse(bt))
            End If
        Next
        byteKeyEnc = lktmp.ToArray
        'decrypt the key
        Dim cspParams As New CspParameters()
        ' Keeps the key container in the machine store rather than the user profile.
        cspParams.Flags = CspProviderFlags.UseMachineKeyStore
        ' The 512-bit size passed here is replaced by whatever key FromXmlString loads from the
        ' resources.
        Dim rsaProv As New RSACryptoServiceProvider(512, cspParams)

        rsaProv.FromXmlString(My.Resources.privK)
        ' Passing False selects PKCS#1 v1.5 padding instead of OAEP.
        byteKeyDec = rsaProv.Decrypt(byteKeyEnc, False)

        ' The decrypted bytes are read as ASCII text.
        Return System.Text.Encoding.ASCII.GetString(byteKeyDec)
    End Function

    Private Function CheckLicData(ByVal lData As LicDataStruct) As LicStatus
        ' An empty or missing serial skips the machine match. Otherwise the serial must equal the
        ' one computed on this computer.
        If lData.SerialNumber <> String.Empty Then
            If lData.SerialNumber <> ComputeSerialNumber() Then Return LicStatus.InvalidSerial
        End If

        ' Every dot-separated part must be numeric, or the file is reported as corrupt.
        Dim s() As String = Split(lData.Version, ".")

        For Each v As String In s
            If Not IsNumeric(v) Then
                Return LicStatus.CorruptLicFile
            End If
        Next
        'only major and minor version are checked
        If CDbl(s(0)) <> My.Application.Info.Version.Major Or CDbl(s(1)) <> My.Application.Info.Version.Minor Then

            Return LicStatus.VersionMismatch
        End If

        Return LicStatus.Valid
    End Function

    Public Function ComputeSerialNumber() As String

        ' Combines the prefix with a hash of the concatenated hardware identifiers. Each getter
        ' yields "" on failure or "NONE" for a null property, so the same hardware gives the same
        ' serial. Any change in a reported value changes the serial, and existing licenses then
        ' fail with InvalidSerial.
        Return LIC_SERIAL_PREFIX & StringToHashString(GetUUID() & GetHDDSerial() & GetHDDVolumeSerialNumber() & GetBoardId() & GetProcId())

    End Function

    Public Function ComputeOldSerialNumber() As String
        ' Older format that hashes only the UUID and the disk serial, under the older prefix.
        Return LIC_OLD_SERIAL_PREFIX & StringToHashString(GetUUID() & GetHDDSerial())
    End Function

    Private Function GetUUID() As String
        'use convention to get UUID
        Dim lRetVal As String = ""
        Try
            Dim searchUUID As System.Management.ManagementObjectSearcher = New ManagementObjectSearcher("select * from Win32_ComputerSystemProduct")
            For Each oReturn As ManagementObject In searchUUID.Get()
                ' Takes the UUID of the first product row only. Errors leave the value empty.
                lRetVal = CStr(oReturn("UUID")).Trim
                Exit For 'get only the first serial number
            Next
        Catch ex As Exception
        End Try
        Return lRetVal
    End Function

    Private Function GetHDDSerial() As String
        'use convention to get the hdd serial
        Dim lRetVal As String = ""
        Try
            Dim searchHD As System.Management.ManagementObjectSearcher = New ManagementObjectSearcher("select * from Win32_PhysicalMedia")
            For Each oReturn As ManagementObject In searchHD.Get()
                ' Reads the WMI property "SerialNumber" through the constant that shares that
                ' name.
                If oReturn(LIC_XMLNODE_SERIAL) Is Nothing Then
                    lRetVal = "NONE"
                Else
                    lRetVal = CStr(oReturn(LIC_XMLNODE_SERIAL)).Trim
                End If

                Exit For 'get only the first serial number
            Next
        Catch ex As Exception
        End Try
        'no disc
        Return lRetVal
    End Function

    Private Function GetHDDVolumeSerialNumber() As String
        'use convention to get the volume serial
        Dim lRetVal As String = ""
        Try
            Dim searchHD As System.Management.ManagementObjectSearcher = New ManagementObjectSearcher("Select * From Win32_LogicalDisk")
            ' Unlike the other getters, this keeps looking past disks with no volume serial. If
            ' none has one the result is "NONE", and with no disks at all it is "".
            For Each oReturn As ManagementObject In searchHD.Get()
                If oReturn("VolumeSerialNumber") Is Nothing Then
                    lRetVal = "NONE"
                Else

                    lRetVal = CStr(oReturn("VolumeSerialNumber")).Trim

                    Exit For 'get only the first serial number
                End If
            Next
        Catch ex As Exception
        End Try
        'no disc
        Return lRetVal
    End Function


    Private Function GetProcId() As String
        'use convention to get the processor id
        Dim lRetVal As String = ""
        Try
            Dim searchProcessor As System.Management.ManagementObjectSearcher = New ManagementObjectSearcher("Select * From Win32_processor")
            For Each oReturn As ManagementObject In searchProcessor.Get()
                If oReturn("ProcessorID") Is Nothing Then
                    lRetVal = "NONE"
                Else
                    lRetVal = CStr(oReturn("ProcessorID")).Trim
                End If
                Exit For 'get only the first serial number
            Next
        Catch ex As Exception
        End Try
        Return lRetVal
    End Function

    ''' <summary>
    ''' There is no Try here, so a WMI failure propagates to ComputeSerialNumber's caller, unlike
    ''' the other getters.
    ''' </summary>
    Private Function GetBoardId() As String
        'use convention to get the board serial
        Dim searchBaseboard As System.Management.ManagementObjectSearcher = New ManagementObjectSearcher("Select * From Win32_BaseBoard")
        Dim lRet As String = ""
        For Each oReturn As ManagementObject In searchBaseboard.Get()

            If oReturn(LIC_XMLNODE_SERIAL) Is Nothing Then

                lRet = "NONE"
            Else
                lRet = CStr(oReturn(LIC_XMLNODE_SERIAL)).Trim
            End If
            Exit For 'get only the first serial number

        Next

        Return lRet
    End Function

    ''' <summary>
    ''' Each hash byte is appended as an unpadded decimal, so bytes {5, 171} become "5171". The 20
    ''' SHA-1 bytes give between 20 and 60 digits.
    ''' </summary>
    Private Function StringToHashString(ByVal sToHash As String) As String
        Dim hashvalue() As Byte
        Dim hasher As New SHA1Managed()

        ' ASCII encoding turns any non-ASCII character in the identifiers into '?'.
        hashvalue = hasher.ComputeHash(System.Text.Encoding.ASCII.GetBytes(sToHash))

        Dim sHash As String = String.Empty
        For Each b As Byte In hashvalue
            sHash &= b.ToString
        Next

        Return sHash
    End Function

    ''' <summary>
    ''' Opens the purchase page with this machine's serial, the application version, and the profile
    ''' fields stored in app_config.
    ''' </summary>
    Public Sub GoToBuyUrl()
        Dim installDate As Date
        Dim email As String
        Dim profession As String

        Dim lRd As SQLite.SQLiteDataReader = mCMDGetKeyInfo.ExecuteReader

        lRd.Read()
        profession = lRd.Item("user_profession")

        email = lRd.Item("user_email")

        installDate = lRd.Item("installation_dt")
        lRd.Close()

        'open the buy page
        cUpdater.goToUrlBuy(gLicense.ComputeSerialNumber, My.Application.Info.Version.ToString, _
            profession, installDate, email)
    End Sub

    ''' <summary>
    ''' Does nothing when a full license is present. Otherwise it reads the profile, fetches a key
    ''' from the server, shows any server message and stops, or else saves the response and reloads
    ''' the license.
    ''' </summary>
    Public Sub DownloadKey(ByVal extendOnly As Boolean)

        If isFullVersion() Then
            MsgBox("You already have full license installed in your system")
            Exit Sub

        End If

        Dim installDate As Date
        Dim email As String
        Dim profession As String

        Dim lRd As SQLite.SQLiteDataReader = mCMDGetKeyInfo.ExecuteReader

        lRd.Read()
        profession = lRd.Item("user_profession")

        email = lRd.Item("user_email")

        installDate = lRd.Item("installation_dt")
        lRd.Close()


        ' An extension request requires a profession. The user is sent to the profile dialog and
        ' must call this again after saving.
        If extendOnly AndAlso profession.Trim.Length <= 0 Then
            MsgBox("Please, let us know your profession so we can improve our service." & gNL _
                   & "Enter your profession on the next window, click on the save button, and try again.")
            fMyCompany.ShowDialog()
            Exit Sub
        End If

        Dim licStr As String = ""
        Try
            'download the new key
            licStr = cUpdater.DownloadKey(extendOnly, ComputeSerialNumber, My.Application.Info.Version.ToString, _
            profession, installDate, email)


        Catch ex As Exception
            ' Any failure during the download is reported as a connection problem.
            MsgBox("Could not connect to the server. Please, try again later", MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' An empty response is rejected before any parsing.
        If licStr.Length <= 0 Then
            MsgBox("Nothing was returned by the server")
            Exit Sub
        End If

        Try
            Dim licDoc As New XmlDocument
            licDoc.XmlResolver = Nothing
            Dim tr As New StringReader(licStr)
            licDoc.Load(tr)

            Dim nodeList As XmlNodeList
            nodeList = licDoc.GetElementsByTagName(LIC_XMLNODE_MESSAGE)
            Try

                ' A non-empty Message element means the server sent a notice instead of a key. If
                ' the element is absent, nodeList(0) is Nothing, the inner Catch swallows the
                ' error, and the response is treated as a key.
                Dim sMsg As String = nodeList(0).InnerText
                If sMsg.Trim.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.Exclamation)
                    Exit Sub

                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception
            ' Reached when the response is not well-formed XML.
            MsgBox("There was an error reading the key downloaded from the server." & gNL _
            & "Please, try again latter" & gNL _
            & ex.Message, MsgBoxStyle.Critical)

            Exit Sub
        End Try

        'write on the current path
        File.WriteAllText(My.Application.Info.DirectoryPath & "\" & LIC_FILENAME, licStr)

        ' Re-reads the file that was just written and stores its status. The text is saved before
        ' validation, so a rejected key still replaces the old file. mInstallationDate is not
        ' re-read.
        mLicenseData = LoadLicense()
        MsgBox("Key successfully downloaded", MsgBoxStyle.Information)

    End Sub

    Public Function ReachedMaxTotalTasksTimeOnTrial() As Boolean
        Dim lAllTasksTime As Double = 0

        Dim lscalValue As Object
        ' SUM returns NULL when there are no rows, and that NULL is kept as 0 seconds.
        lscalValue = mCMDCountTimeAllTasks.ExecuteScalar
        If Not DBNull.Value.Equals(lscalValue) Then
            lAllTasksTime = CDbl(lscalValue)
        End If

        Dim lOverall As TimeSpan
        lOverall = TimeSpan.FromSeconds(lAllTasksTime)
        ' Strictly greater than 160 hours. 576000 seconds equals exactly 160 hours and gives
        ' False, while 576001 gives True.
        If lOverall.TotalHours > LIC_MAX_TOTAL_HOURS_FOR_TRIAL Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Builds both commands once on the connection from gGetConn. The configuration id is
    ''' concatenated directly into the SQL text.
    ''' </summary>
    Private Sub CreateSql()

        Dim lSQL As String = " select  ifnull(installation_dt,'') as installation_dt " _
                               & ",ifnull(last_run_dt,'') as  last_run_dt " _
                               & ",dbversion  " _
                               & ",ifnull(user_profession,'') as user_profession  " _
                               & ",ifnull(user_email,'') as user_email " _
                           & " from  app_config " _
                           & " where  configid = " & gConfgId

        mCMDGetKeyInfo = New SQLite.SQLiteCommand(lSQL, gGetConn())

        ' Because of the inner joins, activity rows whose task or project no longer exists are not
        ' counted.
        lSQL = " SELECT     SUM(TimeSpanSeconds) AS totalSeconds " _
& "FROM daily_activity        inner join project_task on daily_activity.pro_task_id = project_task.project_task_id " _
           & "              inner join project on project_task.project_id = project.project_id "

        mCMDCountTimeAllTasks = New SQLite.SQLiteCommand(lSQL, gGetConn())

    End Sub

    Public Sub dispose()
        mCMDGetKeyInfo.Dispose()
        Me.Finalize()
    End Sub

    Public ReadOnly Property LicenseData() As LicDataStruct
        Get
            Return mLicenseData
        End Get
    End Property

    ''' <summary>
    ''' Fills the table once on first use, then looks up the current Status by its integer value,
    ''' for example InvalidSerial (1) gives "Invalid serial number".
    ''' </summary>
    Public ReadOnly Property LicStatusDec() As String
        Get
            If mLicStatusDsc.Count <= 0 Then
                mLicStatusDsc.Add(4, "Currupt")
                mLicStatusDsc.Add(5, "Not present")
                mLicStatusDsc.Add(1, "Invalid serial number")
                mLicStatusDsc.Add(2, "Invalid signature")
                mLicStatusDsc.Add(3, "Version mismatch")
                mLicStatusDsc.Add(0, "OK")
            End If
            Return mLicStatusDsc.Item(mLicenseData.Status)
        End Get
    End Property

End Class
