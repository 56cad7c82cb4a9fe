''' <summary>
''' These tests check that IniRead reads its settings from an ini file whose path it finds for
''' itself, and that it reports conflicting options. Each test writes ini text to that path, runs
''' Ini_read through Boxes.CloseAll, and checks the collected strings together with the shared
''' IniRead fields. The file is deleted afterwards. Because the fields are shared, their values
''' persist between calls and between tests.
''' </summary>
Public Class SettingsTests
    Private iniPath As String

    ' Ini_read names its file from the calling program: the first call, on no file, tells where.
    Private Sub WriteIni(ByVal text As String)
        ' Ini_read runs just once to learn the path, and later calls reuse the name it stored.
        If IniRead.sz_ini_file_name Is Nothing Then Boxes.CloseAll(AddressOf IniRead.Ini_read)
        ' Backslashes become slashes so the path also works where '/' is the only separator.
        iniPath = IniRead.sz_ini_file_name.Replace("\"c, "/"c)
        Directory.CreateDirectory(Path.GetDirectoryName(iniPath))
        File.WriteAllText(iniPath, text)
    End Sub

    <Fact>
    Public Sub IniReadReadsEverySectionAndWritesBack()
        WriteIni("[General]" & vbCrLf & "Program path=C:\prog\" & vbCrLf & "allowed ext=.NC" & vbCrLf & "timer=250" & vbCrLf &
                 "[Debug]" & vbCrLf & "debug=1" & vbCrLf &
                 "[NC]" & vbCrLf & "name=CNC01" & vbCrLf & "NC state=1200" & vbCrLf & "OpenControl=True" & vbCrLf &
                 "[BarCode]" & vbCrLf & "MASK===xx" & vbCrLf &
                 "[FileInput]" & vbCrLf & "enabled=1" & vbCrLf & "InputFile=in.txt" & vbCrLf &
                 "[Table]" & vbCrLf & "enabled=1" & vbCrLf &
                 "[Select]" & vbCrLf & "L var 1=7" & vbCrLf & "NC_probe_file=  probe.nc  " & vbCrLf &
                 "[Key]" & vbCrLf & "regkey=abc" & vbCrLf & "Customer=Acme Ltd" & vbCrLf)
        Try
            Dim shown = Boxes.CloseAll(AddressOf IniRead.Ini_read)
            Assert.Empty(shown)
            ' The trailing backslash of "C:\prog\" is dropped.
            Assert.Equal("C:\prog", IniRead.sz_program_path)
            ' ".NC" loses its dot and is lower-cased to "nc".
            Assert.Equal("nc", IniRead.sz_allowed_extension)
            Assert.Equal(250L, IniRead.lTimerInterval)
            Assert.True(IniRead.b_debug)
            Assert.True(IniRead.b_open_control)
            Assert.Equal("CNC01", IniRead.szNameNC)
            Assert.Equal(1200, IniRead.nVar_NC_state)
            Assert.Equal(1S, IniRead.n_program_to_send)
            ' "MASK===xx" splits at the first '=', leaving "==xx" as the value.
            Assert.Equal("==xx", IniRead.sz_barcode_mask)
            ' No preprocessing or serial settings appear in the file, so these values come from
            ' Ini_read itself.
            Assert.Equal("=", IniRead.sz_barcode_preprocessing)
            Assert.Equal("9600,None,8,1", IniRead.sz_SerialBarCodeReader_settings)
            Assert.Equal("in.txt", IniRead.sz_FileInputName)
            Assert.Equal(7S, IniRead.n_L_var_1)
            ' The surrounding spaces of "  probe.nc  " are trimmed.
            Assert.Equal("probe.nc", IniRead.sz_nc_fixed_probe_file)
            ' "abc" is read back upper-cased as "ABC".
            Assert.Equal("ABC", IniRead.registered_key)
            Assert.Equal("", IniRead.sz_temporary_path)

            IniRead.write_customer("New Customer")
            IniRead.write_Program_path("D:\data")
            ' Reading again shows that the writes went to the file, and that keys the writes did
            ' not touch, such as name and InputFile, survive.
            Boxes.CloseAll(AddressOf IniRead.Ini_read)
            Assert.Equal("New Customer", IniRead.registered_customer)
            Assert.Equal("D:\data", IniRead.sz_program_path)
            Assert.Equal("CNC01", IniRead.szNameNC)
            Assert.Contains("InputFile=in.txt", File.ReadAllText(iniPath))
        Finally
            File.Delete(iniPath)
        End Try
    End Sub

    <Fact>
    Public Sub ConflictsGoToTheLogAndAMessageBox()
        Dim logPath As String = Path.GetTempFileName()
        WriteIni("[Log]" & vbCrLf & "enabled=1" & vbCrLf & "Log file=" & logPath & vbCrLf &
                 "[SerialBarCodeReader]" & vbCrLf & "enabled=1" & vbCrLf &
                 "[UsbBarCodeReader]" & vbCrLf & "enabled=1" & vbCrLf &
                 "[CAM]" & vbCrLf & "enabled=1" & vbCrLf & "[Direct]" & vbCrLf & "enabled=1" & vbCrLf)
        Try
            Dim shown = Boxes.CloseAll(AddressOf IniRead.Ini_read)
            ' Error 34 comes from enabling both the USB and serial readers, and error 38 from
            ' enabling CAM, Direct and the others together.
            Dim log As String = File.ReadAllText(logPath)
            Assert.Contains("[34] Both USB and serial bar code reader enabled", log)
            Assert.Contains("[38] Too many input modes enabled", log)
            Assert.DoesNotContain("[35]", log)
            Assert.DoesNotContain("[36]", log)
            ' Exactly two strings are collected, the first for error 34.
            Assert.Equal(2, shown.Count)
            Assert.StartsWith("Error 34", shown(0))
        Finally
            File.Delete(iniPath)
            File.Delete(logPath)
        End Try
    End Sub
End Class
