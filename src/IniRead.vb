' Holds the application's settings as module-level fields, loaded by Ini_read from an INI file in
' the config folder under the startup path. Ini_read goes through the file section by section with
' IniReader and passes several paths and extensions through L_File_aux helpers. It raises numbered
' warnings through Log.write_and_messagebox when options meant to be exclusive are enabled
' together or are all disabled. write_customer and write_Program_path write single keys back to
' the same file, so they depend on Ini_read having set sz_ini_file_name first.
Imports System.Windows.Forms

Public Module IniRead

#Region "variables"
    Public sz_ini_file_name, sz_program_path, sz_temporary_path As String
    Public sz_allowed_extension As String

    Public b_debug As Boolean
    Public b_verbose As Boolean
    Public b_test_nc As Boolean
    Public b_send_file As Boolean
    Public b_log_enabled As Boolean
    Public szLogFileName As String
    Public b_win7 As Boolean

    Public b_open_control As Boolean
    Public b_force_S10WLK32 As Boolean
    Public b_no_WinNBI As Boolean
    Public szNameNC As String
    Public nVar_NC_state, nVar_prg_1_ok, nVar_prg_2_ok As Integer
    Public sz_ODD_program_name, sz_EVEN_program_name, sz_AUTO_program_name As String

    Public n_program_to_send As Short

    Public szDefaultNameNC As String
    Public szDefaultPathNC As String
    Public lTimerInterval As Long


    Public b_SerialBarCodeReader_enabled As Boolean
    Public n_SerialBarCodeReader_comm_port As Short
    Public sz_SerialBarCodeReader_settings As String

    Public b_UsbBarCodeReader_enabled As String

    Public b_BarCodeInput_enabled As Boolean

    Public b_FileInputMode_enabled As Boolean
    Public sz_FileInputName As String

    'barcode parameters
    Public n_num_barcode_fields As Short
    Public sz_barcode_mask, sz_barcode_preprocessing As String   '  mask is a string that contains the definition of fields;
    '     field is sequence of chars; each char can be:
    '         "=" to compare (when scan)
    '         "x" to specify part used to build name


    'Table parameters
    Public b_Table_enabled As Boolean
    Public sz_table_filename As String
    Public b_reload_table As Boolean

    'External program parameters
    Public b_ext_program_enabled As Boolean
    Public sz_ext_program_filename As String
    Public sz_ext_return_filename As String

    Public sz_ext_temp_filename As String

    'Cam program parameters
    Public b_CAM_program_enabled As Boolean
    Public sz_CAM_program_exefilename As String
    Public sz_CAM_data_path As String
    Public sz_CAM_data_ext As String
    Public sz_CAM_arguments As String
    Public sz_CAM_return_ext As String
    Public sz_CAM_Probe_ext As String


    ' direct mode parameters
    Public b_direct_mode_enabled As Boolean
    Public sz_direct_prefix, sz_direct_suffix As String

    ' select program mode
    Public b_select_mode_enabled As Boolean
    Public sz_probe_arguments, sz_cn_arguments As String

    ' L variable communication

    Public n_L_var_1 As Short
    Public n_L_var_2 As Short
    Public n_L_value_1_on As Short
    Public n_L_value_1_off As Short
    Public n_L_value_2_on As Short
    Public n_L_value_2_off As Short

    Public n_timeout As Short


    Public sz_nc_probe_path As String
    Public sz_nc_probe_ext As String
    Public b_fixed_probe_file As Boolean
    Public sz_nc_fixed_probe_file As String

    Public b_read_DDF_file As Boolean
    Public sz_property_1 As String
    Public sz_property_2 As String


    Public b_toolcomp_update As Boolean
    Public n_toolcomp_number As Short
    Public sz_toolcomp_file As String
    Public sz_toolcomp_command As String

    Public Const OVERWRITE As Boolean = True
    Public Const APPEND As Boolean = True
    Public Const DO_NOT_APPEND As Boolean = False


    ' ---------------------- Security section --------------------------------
    Public developerKey As String
    Public regTry As Integer
    Public pRegistered As Boolean

    Public PC_serial_number As Long
    Public sPC_serial_number As String
    Public SW_version As String
    Public registered_key, registered_key2, registered_key3 As String
    Public registered_customer As String

#End Region

#Region "subroutines"
    Public Sub Ini_read()

        ' The file is <startup folder>\config\<ProductName>.ini, so changing the product name
        ' changes which file is read.
        sz_ini_file_name = Application.StartupPath & "\config\" & Application.ProductName & ".ini"

        Dim ini As New IniReader(sz_ini_file_name)

        ' The single-argument Read calls below are made after ini.Section is set, and each group
        ' stays under that section until Section is assigned again.
        ini.Section = "General"
        sz_program_path = L_File_aux.clear_ending_bar(ini.ReadString("Program path"))
        sz_temporary_path = L_File_aux.clear_ending_bar(ini.ReadString("temp path"))
        ' The extension is lower-cased before clear_starting_point, so the stored value is lower
        ' case whatever case the INI uses.
        sz_allowed_extension = L_File_aux.clear_starting_point(ini.ReadString("allowed ext").ToLower)
        ' Falls back to 1000 when the key is absent.
        lTimerInterval = ini.ReadLong("timer", 1000)
        b_win7 = ini.ReadBoolean("w7", False)

        ini.Section = "Debug"
        b_debug = ini.ReadBoolean("debug", False)
        b_verbose = ini.ReadBoolean("verbose", False)
        b_test_nc = ini.ReadBoolean("test_nc", False)
        b_send_file = ini.ReadBoolean("send_file", False)

        ini.Section = "Log"
        b_log_enabled = ini.ReadBoolean("enabled", False)
        szLogFileName = ini.ReadString("Log file")

        ini.Section = "NC"
        b_open_control = ini.ReadBoolean("OpenControl", False)
        b_force_S10WLK32 = ini.ReadBoolean("S10WLK32", False)
        b_no_WinNBI = ini.ReadBoolean("No WinNBI", False)
        szNameNC = ini.ReadString("name")
        nVar_NC_state = ini.ReadInteger("NC state")
        nVar_prg_1_ok = ini.ReadInteger("Prog1 ok")
        nVar_prg_2_ok = ini.ReadInteger("Prog2 ok")
        szDefaultNameNC = ini.ReadString("default_name")
        szDefaultPathNC = L_File_aux.clear_ending_bar(ini.ReadString("default_path"))

        sz_ODD_program_name = ini.ReadString("ODD_name")
        sz_EVEN_program_name = ini.ReadString("EVEN_name")

        ' Falls back to 1 when the key is absent.
        n_program_to_send = ini.ReadInteger("program_to_send", 1)

        ini.Section = "BarCode"
        n_num_barcode_fields = ini.ReadInteger("fields", 1)
        ' Uses the overload that takes the section explicitly. Passing ini.Section keeps it on the
        ' current section, with the default mask 11111111.
        sz_barcode_mask = ini.ReadString(ini.Section, "MASK", "11111111")
        sz_barcode_preprocessing = ini.ReadString(ini.Section, "PreProcessing", "=")

        ini.Section = "SerialBarCodeReader"
        b_SerialBarCodeReader_enabled = ini.ReadBoolean("enabled", False)
        n_SerialBarCodeReader_comm_port = ini.ReadInteger("Port", 1)
        sz_SerialBarCodeReader_settings = ini.ReadString(ini.Section, "Settings", "9600,None,8,1")

        ini.Section = "UsbBarCodeReader"
        b_UsbBarCodeReader_enabled = ini.ReadBoolean("enabled", False)

        ' The USB and serial readers are meant to be exclusive, and enabling both only raises
        ' warning 34. The combined flag below is True if either reader is on.
        If b_UsbBarCodeReader_enabled And b_SerialBarCodeReader_enabled Then
            Log.write_and_messagebox(" Both USB and serial bar code reader enabled - please disable one ... ", 34)
        End If

        b_BarCodeInput_enabled = b_UsbBarCodeReader_enabled Or b_SerialBarCodeReader_enabled


        ini.Section = "FileInput"
        b_FileInputMode_enabled = ini.ReadBoolean("enabled", False)
        sz_FileInputName = ini.ReadString(ini.Section, "InputFile", "")

        ' Exactly one of bar code input and file input is expected. Warning 35 covers both being
        ' enabled, and warning 36 covers neither.
        If b_BarCodeInput_enabled And b_FileInputMode_enabled Then

            Log.write_and_messagebox(" Both file input  and bar code mode enabled - please disable one ... ", 35)
        End If

        If b_BarCodeInput_enabled = False And b_FileInputMode_enabled = False Then

            Log.write_and_messagebox(" No file input mode nor bar code mode enabled - please enable one ... ", 36)
        End If

        ini.Section = "Table"
        b_Table_enabled = ini.ReadBoolean("enabled", False)
        sz_table_filename = ini.ReadString("file")
        b_reload_table = ini.ReadBoolean("reload", False)


        ini.Section = "EXT"
        b_ext_program_enabled = ini.ReadBoolean("enabled", False)
        sz_ext_program_filename = ini.ReadString("program")
        sz_ext_return_filename = ini.ReadString("return_file")
        sz_ext_temp_filename = ini.ReadString("temp_file")

        ini.Section = "CAM"
        b_CAM_program_enabled = ini.ReadBoolean("enabled", False)
        sz_CAM_program_exefilename = ini.ReadString("program")
        sz_CAM_data_path = ini.ReadString("datapath")
        ' Double quotes are stripped before normalising, so a quoted path in the INI is stored
        ' without quotes.
        sz_CAM_data_path = sz_CAM_data_path.Replace("""", "")
        sz_CAM_data_path = L_File_aux.clear_ending_bar(sz_CAM_data_path)


        sz_CAM_data_ext = L_File_aux.clear_starting_point(ini.ReadString("dataext"))
        sz_CAM_arguments = ini.ReadString("arguments")
        sz_CAM_return_ext = L_File_aux.clear_starting_point(ini.ReadString("return_file_ext"))
        sz_CAM_Probe_ext = L_File_aux.clear_starting_point(ini.ReadString("probe_file_ext"))

        ini.Section = "Direct"
        b_direct_mode_enabled = ini.ReadBoolean("enabled", False)
        sz_direct_prefix = ini.ReadString("pre")
        sz_direct_suffix = ini.ReadString("post")

        ini.Section = "Select"
        b_select_mode_enabled = ini.ReadBoolean("enabled", False)
        sz_probe_arguments = ini.ReadString("p_arguments")
        sz_cn_arguments = ini.ReadString("c_arguments")

        ' Section is still Select here, so the L variable, timeout, probe, DDF and property keys
        ' below are all read from the Select section.
        n_L_var_1 = ini.ReadInteger("L var 1")
        n_L_var_2 = ini.ReadInteger("L var 2")
        n_L_value_1_on = ini.ReadInteger("L value 1 on")
        n_L_value_1_off = ini.ReadInteger("L value 1 off")
        n_L_value_2_on = ini.ReadInteger("L value 2 on")
        n_L_value_2_off = ini.ReadInteger("L value 2 off")
        n_timeout = ini.ReadInteger("timeout")

        sz_nc_probe_path = ini.ReadString("NC probe file path")
        sz_nc_probe_path = L_File_aux.clear_ending_bar(sz_nc_probe_path)
        sz_nc_probe_ext = L_File_aux.clear_starting_point(ini.ReadString("NC probe file ext"))

        b_fixed_probe_file = ini.ReadBoolean("fixed probe file", False)
        ' Trim drops surrounding spaces from the file name and from the two property names below.
        sz_nc_fixed_probe_file = Trim(ini.ReadString("NC_probe_file"))

        b_read_DDF_file = ini.ReadBoolean("read DDF file", False)

        ' name of properties to be used for machine paths
        sz_property_1 = Trim(ini.ReadString("prop1"))
        sz_property_2 = Trim(ini.ReadString("prop2"))
        ' end of properties

        Dim nTot As Short = 0

        ' Counts the enabled input modes among Table, EXT, CAM, Direct and Select, where exactly
        ' one is expected. For example, enabling Table and CAM gives nTot = 2 and warning 38, and
        ' enabling none gives 0 and warning 40.
        If b_Table_enabled Then nTot += 1
        If b_ext_program_enabled Then nTot += 1
        If b_CAM_program_enabled Then nTot += 1
        If b_direct_mode_enabled Then nTot += 1
        If b_select_mode_enabled Then nTot += 1

        If nTot > 1 Then

            Log.write_and_messagebox(" Too many input modes enabled .. - please enable only one ... ", 38)

        End If

        If nTot < 1 Then

            Log.write_and_messagebox(" No input mode enabled ( CAM / Table / external / direct /.. - please enable one ... ", 40)

        End If

        ' ---------------------- Security section --------------------------------

        ini.Section = "Key"
        ' The keys are upper-cased on load, so their stored form does not depend on the case
        ' written in the INI.
        registered_key = UCase(ini.ReadString("regkey"))
        registered_key2 = UCase(ini.ReadString("regkey2"))
        registered_key3 = UCase(ini.ReadString("regkey3"))

        registered_customer = ini.ReadString("Customer")

    End Sub

    ''' <summary>
    ''' Writes Customer in the Key section of the file Ini_read located. The in-memory
    ''' registered_customer is not updated here.
    ''' </summary>
    Public Sub write_customer(ByVal sz_customer As String)

        Dim ini As New IniReader(sz_ini_file_name)

        ini.Write("Key", "Customer", sz_customer)

    End Sub

    ''' <summary>
    ''' Writes the value under Program path in General. sz_program_path in memory is not changed, so
    ''' the new value takes effect only after Ini_read runs again.
    ''' </summary>
    Public Sub write_Program_path(sz_data_file_name As String)

        Dim ini As New IniReader(sz_ini_file_name)
        ini.Write("General", "Program path", sz_data_file_name)


    End Sub
#End Region

End Module
