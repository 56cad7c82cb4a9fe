#Region "WSDL Pieces"

#Const W_Start_Driver = 1
#Const W_Srv_Ver = 1
#Const W_Stop_Driver = 1
#Const W_Path_Info = 1
#Const W_HWConfig_Info = 1
#Const W_Path_Get_Trace_Info = 1
#Const W_Run_Deviced = 1
#Const W_Path_Run_Deviced = 1
#Const W_Path_Cancel_Trace_Device = 1
#Const W_Path_Get_Errors = 1
#Const W_Init_Comm_Device = 1
#Const W_Comm_Ver = 1
#Const W_Get_List_Comm_Devices = 1
#Const W_Enable_Dev = 1
#Const W_Disable_Dev = 1
#Const W_Get_Comm_Ports_Dev = 1
#Const W_Flush_Comm = 1
#Const W_Close_Comm = 1
#Const W_Closeall_Comm = 1
#Const W_Save_Com_Port_Config = 1
#Const W_Comm_Port = 1
#Const W_Isa_Dev = 1
#Const W_ClassROM = 1
#Const W_Flash_Eraseblock = 1
#Const W_Flash_Write = 1
#Const W_Flash_Read = 1
#Const W_Flash_Verify = 1
#Const W_Add_Drive = 1
#Const W_Remove_Drive = 1
#Const W_Get_Drive_Path = 1
#Const W_Translate_UniDrive_Path = 1
#Const W_Register_Object_Device = 1
#Const W_Deregister_Object_Device = 1
#Const W_Get_Data_Register_Change_Info = 1
#Const W_Get_Device_Info_Object = 1
#Const W_Get_ClassStruct_Info_Object = 1
#Const W_Read_Object = 1
#Const W_Write_Object = 1
#Const W_Read_Var_DeviceSync = 1
#Const W_Write_Var_DeviceSync = 1
#Const W_Get_Time_Device_Sync = 1
#Const W_Fs_Ver = 1
#Const W_Get_Error_Text = 1
#Const W_Get_Sublevel_Messages_Start_End = 1
#Const W_Get_Sublevel_Messages_By_Index = 1
#Const W_Get_Sublevel_Messages_By_Number = 1
#Const W_Get_List_Forms_Sub_Level_Messages = 1
#Const W_Get_Number_Sub_Level_Messages = 1
#Const W_Control_Events = 1
#Const W_Set_Trace_Mode = 1
#Const W_Get_Trace_Mode = 1
#Const W_Set_Level_Mode = 1
#Const W_Get_Level_Mode = 1
#Const W_Set_Trace_Piority = 1
#Const W_Get_Trace_Piority = 1
#Const W_Set_Message_Levels = 1
#Const W_Activate_Deactivate_Message_Levels = 1
#Const W_Get_Message_Levels_Status = 1
#Const W_OC_Ver = 1
#Const W_Client_Externt_Exec = 1
#Const W_Client_Externt_Exec_SCX31 = 1
#Const W_Client_Externt_Exec_GetProgress = 1
#Const W_Client_Externt_Exec_Attext = 1
#Const W_Client_Externt_Exec_Abort = 1

#End Region

#Region "References"
Option Explicit On
Imports System.Security
Imports Cudos


#End Region ' "References"

#Region "Base Code"

Namespace OpenControl




#Region "Eventos"

#Region "Errores"

#End Region ' "Errores"

#End Region ' "Eventos"

End Namespace

#End Region ' "Base Code"
