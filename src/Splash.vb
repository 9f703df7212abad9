' Gates program startup on a six-line encrypted activation file. On load it reads the disk serial,
' makes the Settings and Activate folders, writes a log entry and reads the file at
' Activate\RTU_Tester.txt. SeapratList decrypts each line into the p-prefixed fields, so it must
' run before AnalizeToStart. AnalizeToStart then checks the decrypted values against the machine
' and today's date. A passing file is rewritten with the new day count; a failing one is blanked
' and frmActivation is shown. A tick counter closes the splash after 30 ticks, and user actions on
' the form reset that counter.
Imports System.IO

Public Class Splash
    Public Version As String = "2.0.5.60"
    Public OutDate As String = "1439/08/13*tbl1391*1399/05/30"
    ''' <summary>
    ''' Set to "CloseMessage" just before the idle counter closes the form.
    ''' </summary>
    Public TimeForClose As String
    Public OpenWichePage As String = ""
    Public OpenActivationPage As String = ""
    ''' <summary>
    ''' Holds either "Serial" or "TCP / IP", set by the radio buttons; btnGo uses it only to choose
    ''' its log text.
    ''' </summary>
    Public TypeOfConnection As String = "Serial"
    ''' <summary>
    ''' Holds only the digit characters of a disk serial, as built by getHardDiskSerialNo.
    ''' </summary>
    Public ProductIdMain As String
    Dim HashCod As String
    ''' <summary>
    ''' Encrypted text of pack + key + ProductIdMain, compared with the file's second line in
    ''' AnalizeToStart.
    ''' </summary>
    Public HashProductId As String
    ''' <summary>
    ''' Passed as the password to key derivation in both cipher helpers; encrypt and decrypt must
    ''' get the same value or decryption fails and returns its input unchanged.
    ''' </summary>
    Private salt As String = "Sat"
    ''' <summary>
    ''' ArrayFile holds the raw lines read at startup, ArrayNew is used only by Check, and GetSrt
    ''' stages the re-encrypted lines before the file is rewritten.
    ''' </summary>
    Private ArrayFile As New List(Of String)
    Private ArrayNew As New List(Of String)
    Private GetSrt As New List(Of String)
    ''' <summary>
    ''' Encrypted lines in file order: key, location hash, product, date, remaining days, pack
    ''' length.
    ''' </summary>
    Dim Key, hashLocation, product, date1, day, pack As String
    ''' <summary>
    ''' Decrypted counterparts of the fields above, filled by SeapratList.
    ''' </summary>
    Dim pkey, plocation, pproduct, pdate, pday, ppack As String
    Dim DownloadFile As String = "RTU_Tester.txt"
    Dim currentDate As DateTime
    ''' <summary>
    ''' Whole days from today to the stored expiry date.
    ''' </summary>
    Dim Dayfor As Long
    Dim PathFile As String = Directory.GetCurrentDirectory() & "\Settings"
    ''' <summary>
    ''' Ends with a backslash, so the activation file path is simply PathFolder + DownloadFile.
    ''' </summary>
    Dim PathFolder As String = Directory.GetCurrentDirectory() & "\Activate\"
    Dim TimeAndDate As String = DateTime.Now.ToString("yyyy-MM-dd")
    ''' <summary>
    ''' The name is fixed when the form is built, so a session that runs past midnight keeps writing
    ''' to the first day's log.
    ''' </summary>
    Public LogFileName As String = "Log_" & TimeAndDate & ".log"
    Dim LogText As String
    Dim PathLogginFolder As String = Directory.GetCurrentDirectory() & "\Settings\"
    ''' <summary>
    ''' Idle tick counter; reaching 30 closes the form.
    ''' </summary>
    Public timer As Integer = 0
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Splash_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        LogText = "Apllication Is Close."
        WriteLogginText(PathLogginFolder, LogText)
        timerForClose.Stop()
    End Sub

    Private Sub Splash_Load(sender As Object, e As EventArgs) Handles Me.Load
        StartForWork()
    End Sub

    Public Sub StartForWork()
        ' The folders must exist before WriteLogginText runs, because the log writer creates the
        ' file but not its Settings folder.
        timerForClose.Start()
        lblVersion.Text = Version
        ProductIdMain = getHardDiskSerialNo()
        If Not Directory.Exists(PathFile) Then
            CreatFolder(Directory.GetCurrentDirectory() & "\", "Settings")
        End If
        If Not Directory.Exists(PathFolder) Then
            CreatFolder(Directory.GetCurrentDirectory() & "\", "Activate")
        End If
        LogText = "Apllication Is Open."
        WriteLogginText(PathLogginFolder, LogText)
        If File.Exists(PathFolder + DownloadFile) Then
            ArrayFile = FillArrayList(PathFolder)
            ' FillArrayList returns six entries even for a short file, and VB string comparison
            ' treats Nothing as "", so missing lines fail this test; index 0 is not checked here.
            If ArrayFile.Item(1) <> "" And ArrayFile.Item(2) <> "" And ArrayFile.Item(3) <> "" And ArrayFile.Item(4) <> "" And ArrayFile.Item(5) <> "" Then
                SeapratList()
                AnalizeToStart()
            Else
                Dim frmAct As New frmActivation
                OpenActivationPage = "frmActivation"
                frmAct.ShowDialog()
                ' Toggling the window state after the modal dialog brings the splash back up.
                ' Afterwards only line index 1 is checked before the file is analysed.
                WindowState = FormWindowState.Minimized
                WindowState = FormWindowState.Normal
                ArrayFile.Clear()
                ArrayFile = FillArrayList(PathFolder)
                If ArrayFile.Item(1) <> "" Then
                    SeapratList()
                    AnalizeToStart()
                End If
            End If

        Else
            Dim frmAct As New frmActivation
            OpenActivationPage = "frmActivation"
            frmAct.ShowDialog()
            WindowState = FormWindowState.Minimized
            WindowState = FormWindowState.Normal
            ArrayFile.Clear()
            ArrayFile = FillArrayList(PathFolder)
            If ArrayFile.Item(1) <> "" Then
                SeapratList()
                AnalizeToStart()
            End If
        End If
        ' Set last so that Enter triggers btnGo once startup checks are done.
        AcceptButton = btnGo
    End Sub

    ''' <summary>
    ''' Returns True only when all six lines are present and non-empty. When the file is missing, no
    ''' assignment runs and the function returns its default, False.
    ''' </summary>
    Public Function Check() As Boolean
        If File.Exists(PathFolder + DownloadFile) Then
            ArrayNew = FillArrayList(PathFolder)
            If ArrayNew.Count = 6 Then
                If ArrayNew.Item(0) <> "" And ArrayNew.Item(1) <> "" And ArrayNew.Item(2) <> "" And ArrayNew.Item(3) <> "" And ArrayNew.Item(4) <> "" And ArrayNew.Item(5) <> "" Then
                    Check = True
                Else
                    Check = False
                End If
            Else
                Check = False
            End If
        End If
    End Function

    Public Sub CreatFolder(path As String, Name As String)
        Directory.CreateDirectory(path + Name)
    End Sub


    ''' <summary>
    ''' The parameter is the folder path ending in a backslash. The loop adds a line while Count
    ''' &lt;= 5, so exactly six ReadLine results are stored, with Nothing for lines past the end. A
    ''' missing file raises FileNotFoundException, which is an IOException, so it is caught and an
    ''' empty or partial list comes back.
    ''' </summary>
    Public Function FillArrayList(file As String) As List(Of String)
        Dim Stp As New Boolean

        Dim arrayText = New List(Of String)

        Try
            Dim sr As StreamReader = New StreamReader(file & DownloadFile)

            ' read the first six lines
            Do While (Stp <> True)
                If arrayText.Count <= 5 Then
                    Stp = False
                    arrayText.Add(sr.ReadLine)
                Else
                    Stp = True
                End If

            Loop
            sr.Close()
            sr.Dispose()


        Catch ex As IOException

        End Try
        Return arrayText
    End Function


    ''' <summary>
    ''' Positions are fixed: 0 key, 1 location hash, 2 product, 3 date, 4 remaining days, 5 pack
    ''' length. A line that fails to decrypt stays as its ciphertext, so a later Convert.ToInt32 or
    ''' DateTime.Parse throws into AnalizeToStart's catch.
    ''' </summary>
    Public Sub SeapratList()
        Key = ArrayFile.Item(0)
        hashLocation = ArrayFile.Item(1)
        product = ArrayFile.Item(2)
        date1 = ArrayFile.Item(3)
        day = ArrayFile.Item(4)
        pack = ArrayFile.Item(5)
        pkey = passwordDecrypt(Key, salt)
        plocation = passwordDecrypt(hashLocation, salt)
        pproduct = passwordDecrypt(product, salt)
        pdate = passwordDecrypt(date1, salt)
        pday = passwordDecrypt(day, salt)
        ppack = passwordDecrypt(pack, salt)
    End Sub

    Public Sub AnalizeToStart()
        Try
            Dim getProductId As String = ppack & pkey & ProductIdMain
            ' passwordEncrypt derives its key and IV only from its inputs, so the same plaintext
            ' always yields the same Base64 text; that is what makes the plain string comparison
            ' below work.
            HashProductId = passwordEncrypt(getProductId, salt)
            ' When the decrypted date equals this fixed literal, every check is skipped: no label
            ' is set and no rewrite is done.
            If pdate <> "tbl1391*1399/05/30" Then
                ' Formatting as text and converting back to Date drops the time of day, so
                ' DateDiff counts whole days.
                currentDate = DateTime.Now.ToString("MM/dd/yyyy")
                Dim newdate As Date = DateTime.Parse(pdate)
                Dayfor = DateDiff(DateInterval.Day, currentDate, newdate)
                ' Only pack lengths 21, 30 and 90 are accepted; any other number goes to the
                ' expiry branch, and non-numeric text throws into the catch.
                If (Convert.ToInt32(ppack) = 21) Or (Convert.ToInt32(ppack) = 30) Or (Convert.ToInt32(ppack) = 90) Then
                    If hashLocation = HashProductId Then
                        ' Example: pack 30, stored days 25, expiry 12 days ahead gives Dayfor 12,
                        ' which passes and shows "12 Days". Because the rewrite stores Dayfor as
                        ' the new day count, turning the clock back later makes Dayfor exceed the
                        ' stored count, and the check fails.
                        If Dayfor > 0 And Dayfor <= Convert.ToInt32(ppack) And Dayfor <= Convert.ToInt32(pday) Then
                            If Dayfor > 1 Then
                                lblDay.Text = "Days Remaining Time : " & Dayfor.ToString() & " Days"
                            Else
                                lblDay.Text = "Days Remaining Time : " & Dayfor.ToString() & " Day"
                            End If
                            updateNewValeInText()
                        Else
                            ' Every failing branch blanks the file, logs, shows activation
                            ' modally, then reloads through FillNewList.
                            System.IO.File.WriteAllText(PathFolder + DownloadFile, "")
                            LogText = "Activation Key is Expired."
                            WriteLogginText(PathLogginFolder, LogText)
                            Dim frm As New frmActivation
                            frm.ShowDialog()
                            FillNewList()
                        End If
                    Else
                        System.IO.File.WriteAllText(PathFolder + DownloadFile, "")
                        LogText = "Activation Key is Expired."
                        WriteLogginText(PathLogginFolder, LogText)
                        Dim frm As New frmActivation
                        frm.ShowDialog()
                        FillNewList()
                    End If
                Else
                    System.IO.File.WriteAllText(PathFolder + DownloadFile, "")
                    LogText = "Activation Key is Expired."
                    WriteLogginText(PathLogginFolder, LogText)
                    Dim frm As New frmActivation
                    frm.ShowDialog()
                    FillNewList()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Applications is Not work Properly.You should Activate Program to normal Work.", "Application is Close.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            System.IO.File.WriteAllText(PathFolder + DownloadFile, "")
            Dim frm As New frmActivation
            OpenActivationPage = "frmActivation"
            frm.ShowDialog()
            WindowState = FormWindowState.Minimized
            WindowState = FormWindowState.Normal
            ArrayFile.Clear()
            ArrayFile = FillArrayList(PathFolder)
            If ArrayFile.Item(1) <> "" Then
                SeapratList()
                AnalizeToStart()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Reloads after activation and only refreshes the day label. It does no pack or hash check and
    ''' no rewrite, and leaves lblDay untouched when Dayfor is out of range.
    ''' </summary>
    Private Sub FillNewList()
        ArrayFile.Clear()
        ArrayFile = FillArrayList(PathFolder)
        SeapratList()
        currentDate = DateTime.Now.ToString("MM/dd/yyyy")
        Dim newdate As Date = DateTime.Parse(pdate)
        Dayfor = DateDiff(DateInterval.Day, currentDate, newdate)
        If Dayfor > 0 And Dayfor <= Convert.ToInt32(ppack) And Dayfor <= Convert.ToInt32(pday) Then
            If Dayfor > 1 Then
                lblDay.Text = "Days Remaining Time : " & Dayfor.ToString() & " Days"
                Exit Sub
            Else
                lblDay.Text = "Days Remaining Time : " & Dayfor.ToString() & " Day"
            End If
        End If
    End Sub


    ''' <summary>
    ''' Re-encrypts the six values in the order SeapratList reads them, with position 4 replaced by
    ''' the current Dayfor so the next start compares against it. The rewrite happens only if the
    ''' file still exists.
    ''' </summary>
    Public Sub updateNewValeInText()
        Dim enExpirationDate As String = (Dayfor.ToString())
        GetSrt.Clear()
        GetSrt.Add(passwordEncrypt(pkey, salt))
        GetSrt.Add(passwordEncrypt(plocation, salt))
        GetSrt.Add(passwordEncrypt(pproduct, salt))
        GetSrt.Add(passwordEncrypt(pdate, salt))
        GetSrt.Add(passwordEncrypt(enExpirationDate, salt))
        GetSrt.Add(passwordEncrypt(ppack, salt))
        If File.Exists(PathFolder + DownloadFile) Then
            System.IO.File.WriteAllText(PathFolder + DownloadFile, "")
            GenerateActivateTextFile(PathFolder, GetSrt.Item(0))
            GenerateActivateTextFile(PathFolder, GetSrt.Item(1))
            GenerateActivateTextFile(PathFolder, GetSrt.Item(2))
            GenerateActivateTextFile(PathFolder, GetSrt.Item(3))
            GenerateActivateTextFile(PathFolder, GetSrt.Item(4))
            GenerateActivateTextFile(PathFolder, GetSrt.Item(5))
        End If
    End Sub
    ''' <summary>
    ''' OpenTextFileWriter with append True creates the file if needed, and each call adds one line.
    ''' </summary>
    Public Sub GenerateActivateTextFile(Path As String, value As String)
        If Not File.Exists(Path + DownloadFile) Then
            Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path + DownloadFile, True)
            writer.WriteLine(value)
            writer.Close()
        Else

            Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path + DownloadFile, True)
            writer.WriteLine(value)
            writer.Close()
        End If

    End Sub
    Dim Code2 As String

    ''' <summary>
    ''' Code2 receives the first two characters of the given hash.
    ''' </summary>
    Public Sub SeapratHashCoe(ByVal Hash As String)
        Dim code1 As String
        code1 = Hash
        Code2 = code1.Remove(2)
    End Sub
    ''' <summary>
    ''' The first call's result is discarded; its only effect is reading the first line into
    ''' HashCod. The second call compares that first line with HashProductId.
    ''' </summary>
    Public Sub AnalizeForActivationKey()
        checkActivationkey("")
        AnalizeReturnResponse(checkActivationkeyAndRead(HashProductId))
    End Sub

    ''' <summary>
    ''' Stores the file's first line in HashCod and reports only whether the file exists.
    ''' </summary>
    Public Function ReadAndParssText() As Boolean
        If File.Exists(PathFolder + DownloadFile) Then
            Dim objReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(PathFolder + DownloadFile)
            HashCod = objReader.ReadLine()
            objReader.Close()
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns one of three fixed strings that AnalizeReturnResponse matches exactly.
    ''' </summary>
    Public Function checkActivationkey(Hashcode As String) As String
        If File.Exists(PathFolder + DownloadFile) Then
            Dim objReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(PathFolder + DownloadFile)
            HashCod = objReader.ReadLine()
            objReader.Close()
            If HashCod = Hashcode Then
                checkActivationkey = "Serial is Correct"
                Exit Function
            Else
                checkActivationkey = "Wrong serial"
                Exit Function
            End If
        Else
            checkActivationkey = "Activation File Not Found"
            Exit Function
        End If

    End Function

    ''' <summary>
    ''' Queries WMI Win32_PhysicalMedia. The last disk with a non-empty serial not starting with
    ''' "SN7" wins, and only its digits are kept: "WD-WX12A345" gives "12345". With no qualifying
    ''' disk the result is "".
    ''' </summary>
    Public Function getHardDiskSerialNo() As String
        Dim pcName As String = ""
        Dim hardDisks As New Management.ManagementObjectSearcher("root\CIMV2", "select * from Win32_PhysicalMedia")
        For Each hardDisk As Management.ManagementObject In hardDisks.Get
            Dim serial As String = CStr(hardDisk.Item("SerialNumber"))
            If Not String.IsNullOrEmpty(serial) AndAlso Not serial.StartsWith("SN7", StringComparison.Ordinal) Then
                pcName = serial
            End If
        Next
        Dim answer As String = ""
        For Each c As Char In pcName
            If IsNumeric(c) Then
                answer &= c
            End If
        Next
        Return answer.ToUpper
    End Function
    Public Function checkActivationkeyAndRead(Hashcode As String) As String
        If File.Exists(PathFolder + DownloadFile) Then
            Dim objReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(PathFolder + DownloadFile)
            HashCod = objReader.ReadLine()
            objReader.Close()
            If HashCod = Hashcode Then
                checkActivationkeyAndRead = "Serial is Correct"
                Exit Function
            Else
                checkActivationkeyAndRead = "Wrong serial"
                Exit Function
            End If
        Else
            checkActivationkeyAndRead = "Activation File Not Found"
            Exit Function
        End If

    End Function
    ''' <summary>
    ''' "Serial is Correct" does nothing, "Wrong serial" warns and closes the form, and any other
    ''' text opens activation.
    ''' </summary>
    Public Sub AnalizeReturnResponse(response As String)
        If response = "Serial is Correct" Then
        ElseIf response = "Wrong serial" Then
            Dim dR = MessageBox.Show("You Have Not Correct Serial Please Check serial Code" & vbCrLf, "Error Serial Code", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            If dR = Windows.Forms.DialogResult.OK Then
                Me.Close()
            End If
        Else
            Dim frm As New frmActivation
            OpenActivationPage = "frmActivation"
            frm.ShowDialog()
            Me.WindowState = FormWindowState.Minimized
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    ''' <summary>
    ''' Handles both radio buttons; each change resets the idle counter.
    ''' </summary>
    Private Sub rbSerial_CheckedChanged(sender As Object, e As EventArgs) Handles rbSerial.CheckedChanged, rbTCP_IP.CheckedChanged
        If rbSerial.Checked Then
            TypeOfConnection = "Serial"
        Else
            TypeOfConnection = "TCP / IP"
        End If
        timer = 0
    End Sub

    ''' <summary>
    ''' Both branches show the default MainForm instance and differ only in the logged text.
    ''' </summary>
    Private Sub btnGo_Click(sender As Object, e As EventArgs) Handles btnGo.Click
        If TypeOfConnection = "Serial" Then
            MainForm.Show()
            LogText = "Serial Connection."
            WriteLogginText(PathLogginFolder, LogText)
        Else
            MainForm.Show()
            LogText = "TCP / IP Connection."
            WriteLogginText(PathLogginFolder, LogText)
        End If
        OpenWichePage = "MainForm"
        timer = 0
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' File.Create truncates any existing log of that name; Dispose releases the handle straight
    ''' away.
    ''' </summary>
    Public Sub GenerateLogginFile(ByVal Path As String)
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        File.Create(Path + LogFileName).Dispose()
        Return
    End Sub
    ''' <summary>
    ''' Each entry is the date text followed directly by the message with no separator.
    ''' GetTimeAndDate refreshes only the prefix, not LogFileName.
    ''' </summary>
    Public Sub WriteLogginText(ByVal Path As String, ByVal value As String)
        GetTimeAndDate()
        Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path + LogFileName, True)
        writer.WriteLine(TimeAndDate + value)
        writer.Close()
    End Sub
    Public Sub GetTimeAndDate()
        TimeAndDate = DateTime.Now.ToString("yyyy-MM-dd")
    End Sub


    ''' <summary>
    ''' Plaintext is taken as UTF-16 bytes. The first 32 derived bytes become the AES key and the
    ''' next 16 the IV, and passwordDecrypt draws them in the same order. Any error is swallowed and
    ''' the input is returned unchanged.
    ''' </summary>
    Public Shared Function passwordEncrypt(inText As String, key As String) As String
        Try
            Dim bytesToBeEncrypted() As Byte = System.Text.Encoding.Unicode.GetBytes(inText)

            Using aes As Security.Cryptography.Aes = Security.Cryptography.Aes.Create()
                Dim derivedBytes As Security.Cryptography.Rfc2898DeriveBytes = New Security.Cryptography.Rfc2898DeriveBytes(key,
                        New Byte() {&H0, &H0, &H0, &H0, &H0, &H0, &H0,
                    &H0, &H0, &H0, &H0, &H0, &H0})

                aes.Key = derivedBytes.GetBytes(32)
                aes.IV = derivedBytes.GetBytes(16)
                Using ms As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Using cs As Security.Cryptography.CryptoStream = New Security.Cryptography.CryptoStream(ms, aes.CreateEncryptor(), Security.Cryptography.CryptoStreamMode.Write)
                        cs.Write(bytesToBeEncrypted, 0, bytesToBeEncrypted.Length)
                        cs.Close()
                    End Using
                    inText = Convert.ToBase64String(ms.ToArray)
                End Using
            End Using
        Catch ex As Exception
        End Try
        Return inText
    End Function
    Public Shared Function passwordDecrypt(cryptTxt As String, key As String) As String
        Try
            ' Spaces are mapped back to '+', which is part of the Base64 alphabet, before
            ' decoding. On failure the space-replaced input is returned.
            cryptTxt = cryptTxt.Replace(" ", "+")
            Dim bytesToBeDecrypted() As Byte = Convert.FromBase64String(cryptTxt)

            Using aes As Security.Cryptography.Aes = Security.Cryptography.Aes.Create()
                Dim derivedBytes As Security.Cryptography.Rfc2898DeriveBytes = New Security.Cryptography.Rfc2898DeriveBytes(key,
                        New Byte() {&H0, &H0, &H0, &H0, &H0, &H0, &H0,
                    &H0, &H0, &H0, &H0, &H0, &H0})

                aes.Key = derivedBytes.GetBytes(32)
                aes.IV = derivedBytes.GetBytes(16)
                Using ms As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Using cs As Security.Cryptography.CryptoStream = New Security.Cryptography.CryptoStream(ms, aes.CreateDecryptor(), Security.Cryptography.CryptoStreamMode.Write)
                        cs.Write(bytesToBeDecrypted, 0, bytesToBeDecrypted.Length)
                        cs.Close()
                    End Using
                    cryptTxt = System.Text.Encoding.Unicode.GetString(ms.ToArray())
                End Using
            End Using
        Catch ex As Exception
        End Try
        Return cryptTxt
    End Function

    ''' <summary>
    ''' The counter reaches 30 only if none of the handlers that reset it run in between.
    ''' </summary>
    Public Sub timerForClose_Tick(sender As Object, e As EventArgs) Handles timerForClose.Tick
        timer += 1
        If timer = 30 Then
            TimeForClose = "CloseMessage"
            ClsWne()
        End If
    End Sub

    Private Sub ClsWne()
        timerForClose.Stop()
        ' TimerSplash is started before the blocking message, so its tick also calls Close;
        ' Me.Close below runs once the message is dismissed.
        TimerSplash.Start()
        MessageBox.Show("This Windows Is automatically Closed.", "Close Message.", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Me.Close()
    End Sub

    Private Sub TimerSplash_Tick(sender As Object, e As EventArgs) Handles TimerSplash.Tick
        TimerSplash.Stop()
        Me.Close()
    End Sub

    Private Sub btnAVRModules_Click(sender As Object, e As EventArgs) Handles btnAVRModules.Click
        ' Opening the modules form counts as activity, so the idle counter restarts.
        timer = 0
        frmAVRModules.ShowDialog()
    End Sub
End Class
