Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntarget_project_id = New Global.System.Data.DataColumn("target_project_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_project_id)
            Me.columntarget_project_path = New Global.System.Data.DataColumn("target_project_path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_project_path)
            Me.columntarget_useCPU = New Global.System.Data.DataColumn("target_useCPU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_useCPU)
            Me.Columntarget_FW_VERSION = New Global.System.Data.DataColumn("target_FW_VERSION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_FW_VERSION)
            Me.columntarget_log = New Global.System.Data.DataColumn("target_log", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_log)
            Me.columntarget_vrlog = New Global.System.Data.DataColumn("target_vrlog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_vrlog)
            Me.columntarget_level = New Global.System.Data.DataColumn("target_level", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_level)
            Me.columntarget_iloop = New Global.System.Data.DataColumn("target_iloop", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_iloop)
            Me.Columntarget_InfoID = New Global.System.Data.DataColumn("target_InfoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_InfoID)
            Me.columntarget_sort_index = New Global.System.Data.DataColumn("target_sort_index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_sort_index)
            Me.columntarget_sys_dir_lock = New Global.System.Data.DataColumn("target_sys_dir_lock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_sys_dir_lock)
            Me.Columntarget_object_id = New Global.System.Data.DataColumn("target_object_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_object_id)
            Me.Columntarget_object_name = New Global.System.Data.DataColumn("target_object_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_object_name)
            Me.columntarget_object_IDN = New Global.System.Data.DataColumn("target_object_IDN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_object_IDN)
            Me.columntarget_object_TYPE = New Global.System.Data.DataColumn("target_object_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_object_TYPE)
            Me.columntarget_object_NI = New Global.System.Data.DataColumn("target_object_NI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_object_NI)
            Me.Columntarget_SN = New Global.System.Data.DataColumn("target_SN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_SN)
            Me.columntarget_object_MFCT = New Global.System.Data.DataColumn("target_object_MFCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_object_MFCT)
            Me.Columntarget_enableUSB = New Global.System.Data.DataColumn("target_enableUSB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_enableUSB)
            Me.Columntarget_enableLAN = New Global.System.Data.DataColumn("target_enableLAN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_enableLAN)
            Me.columntarget_enableWIFI = New Global.System.Data.DataColumn("target_enableWIFI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_enableWIFI)
            Me.columntarget_visible = New Global.System.Data.DataColumn("target_visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_visible)
            Me.columntarget_selectable = New Global.System.Data.DataColumn("target_selectable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_selectable)
            Me.columntarget_expanded = New Global.System.Data.DataColumn("target_expanded", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_expanded)
            Me.columntarget_user_selected = New Global.System.Data.DataColumn("target_user_selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_user_selected)
            Me.columntarget_connected = New Global.System.Data.DataColumn("target_connected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_connected)
            Me.Columntarget_status = New Global.System.Data.DataColumn("target_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_status)
            Me.Columntarget_rights = New Global.System.Data.DataColumn("target_rights", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_rights)
            Me.Columntarget_progressBar_val = New Global.System.Data.DataColumn("target_progressBar_val", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_progressBar_val)
            Me.columntarget_progressBar_max = New Global.System.Data.DataColumn("target_progressBar_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_progressBar_max)
            Me.Columntarget_IPaddr = New Global.System.Data.DataColumn("target_IPaddr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_IPaddr)
            Me.Columntarget_LANmask = New Global.System.Data.DataColumn("target_LANmask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_LANmask)
            Me.columntarget_Name = New Global.System.Data.DataColumn("target_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_Name)
            Me.Columntarget_fullName = New Global.System.Data.DataColumn("target_fullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_fullName)
            Me.Columntarget_command = New Global.System.Data.DataColumn("target_command", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_command)
            Me.Columntarget_mode = New Global.System.Data.DataColumn("target_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_mode)
            Me.Columntarget_key = New Global.System.Data.DataColumn("target_key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_key)
            Me.columntarget_step = New Global.System.Data.DataColumn("target_step", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_step)
            Me.Columntarget_dt_ = New Global.System.Data.DataColumn("target_dt_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_dt_)
            Me.Columntarget_PASSWORD = New Global.System.Data.DataColumn("target_PASSWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_PASSWORD)
            Me.Columntarget_USERNAME = New Global.System.Data.DataColumn("target_USERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_USERNAME)
            Me.columntarget_loop_max = New Global.System.Data.DataColumn("target_loop_max", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_loop_max)
            Me.Columntarget_available_methods = New Global.System.Data.DataColumn("target_available_methods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_available_methods)
            Me.Columntarget_PING_LOCALIP = New Global.System.Data.DataColumn("target_PING_LOCALIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_PING_LOCALIP)
            Me.Columntarget_PING_CMD_i = New Global.System.Data.DataColumn("target_PING_CMD_i", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_PING_CMD_i)
            Me.Columntarget_PING_CMD_c = New Global.System.Data.DataColumn("target_PING_CMD_c", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_PING_CMD_c)
            Me.Columntarget_PING_CMD_W = New Global.System.Data.DataColumn("target_PING_CMD_W", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_PING_CMD_W)
            Me.Columntarget_sshExt_portNumber = New Global.System.Data.DataColumn("target_sshExt_portNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_sshExt_portNumber)
            Me.columntarget_start_time = New Global.System.Data.DataColumn("target_start_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_start_time)
            Me.Columntarget_stop_time = New Global.System.Data.DataColumn("target_stop_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_stop_time)
            Me.Columntarget_tcpip = New Global.System.Data.DataColumn("target_tcpip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_tcpip)
            Me.Columntarget_in_progress = New Global.System.Data.DataColumn("target_in_progress", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_in_progress)
            Me.Columntarget_loop = New Global.System.Data.DataColumn("target_loop", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_loop)
            Me.columntarget_iloop_max = New Global.System.Data.DataColumn("target_iloop_max", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_iloop_max)
            Me.Columntarget_USETIMER_VALUE = New Global.System.Data.DataColumn("target_USETIMER_VALUE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_USETIMER_VALUE)
            Me.Columntarget_webcam_close = New Global.System.Data.DataColumn("target_webcam_close", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_webcam_close)
            Me.columntarget_webcam_loop = New Global.System.Data.DataColumn("target_webcam_loop", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_webcam_loop)
            Me.Columntarget_enter_recover_timeOut = New Global.System.Data.DataColumn("target_enter_recover_timeOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_enter_recover_timeOut)
            Me.Columntarget_not_available_timeout = New Global.System.Data.DataColumn("target_not_available_timeout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_not_available_timeout)
            Me.Columntarget_exitloglevel_timeout = New Global.System.Data.DataColumn("target_exitloglevel_timeout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_exitloglevel_timeout)
            Me.Columntarget_renew_recovery_timeout = New Global.System.Data.DataColumn("target_renew_recovery_timeout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_renew_recovery_timeout)
            Me.Columntarget_renew_recovery_plans = New Global.System.Data.DataColumn("target_renew_recovery_plans", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_renew_recovery_plans)
            Me.Columntarget_renew_result_sent = New Global.System.Data.DataColumn("target_renew_result_sent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_renew_result_sent)
            Me.Columntarget_result_sent_again = New Global.System.Data.DataColumn("target_result_sent_again", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_result_sent_again)
            Me.Columntarget_INSTRUMENT_STARTED_timeout = New Global.System.Data.DataColumn("target_INSTRUMENT_STARTED_timeout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_INSTRUMENT_STARTED_timeout)
            Me.columntarget_DEBUG_AUTO_INC = New Global.System.Data.DataColumn("target_DEBUG_AUTO_INC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_DEBUG_AUTO_INC)
            Me.Columntarget_recovery_enable = New Global.System.Data.DataColumn("target_recovery_enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_recovery_enable)
            Me.Columntarget_result_sent_timeout = New Global.System.Data.DataColumn("target_result_sent_timeout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_result_sent_timeout)
            Me.Columntarget_result_millisec = New Global.System.Data.DataColumn("target_result_millisec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_result_millisec)
            Me.Columntarget_INSTRUMENT_STARTED_millisec = New Global.System.Data.DataColumn("target_INSTRUMENT_STARTED_millisec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_INSTRUMENT_STARTED_millisec)
            Me.Columntarget_renew_recovery_millisec = New Global.System.Data.DataColumn("target_renew_recovery_millisec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_renew_recovery_millisec)
            Me.Columntarget_not_available_millisec = New Global.System.Data.DataColumn("target_not_available_millisec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_not_available_millisec)
            Me.Columntarget_renew_result_sent_millisec = New Global.System.Data.DataColumn("target_renew_result_sent_millisec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_renew_result_sent_millisec)
            Me.columntarget_auto_connect = New Global.System.Data.DataColumn("target_auto_connect", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_auto_connect)
            Me.columntarget_auto_start = New Global.System.Data.DataColumn("target_auto_start", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_auto_start)
            Me.columntarget_save_log = New Global.System.Data.DataColumn("target_save_log", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_save_log)
            Me.columntarget_show_log = New Global.System.Data.DataColumn("target_show_log", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_show_log)
            Me.columntarget_error = New Global.System.Data.DataColumn("target_error", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_error)
            Me.columntarget_priority = New Global.System.Data.DataColumn("target_priority", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_priority)
            Me.columntarget_checked = New Global.System.Data.DataColumn("target_checked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntarget_checked)
            Me.Columntarget_deviceName = New Global.System.Data.DataColumn("target_deviceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_deviceName)
            Me.Columntarget_logicalLibrary = New Global.System.Data.DataColumn("target_logicalLibrary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_logicalLibrary)
            Me.Columntarget_lanaddr = New Global.System.Data.DataColumn("target_lanaddr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Columntarget_lanaddr)
            Me.columntarget_useCPU.Caption = "target_useCPU"
            Me.Columntarget_InfoID.AllowDBNull = False
            Me.Columntarget_InfoID.DefaultValue = CType(0, Integer)
            Me.columntarget_sort_index.AllowDBNull = False
            Me.columntarget_sort_index.DefaultValue = CType(0, Integer)
            Me.Columntarget_PING_CMD_W.Caption = "target_PING_CMD_W"
            Me.Columntarget_sshExt_portNumber.Caption = "target_sshExt_portNumber"
            Me.columntarget_start_time.Caption = "target_start_time"
            Me.Columntarget_loop.Caption = "target_loop"
            Me.columntarget_iloop_max.Caption = "target_iloop_max"
            Me.columntarget_webcam_loop.Caption = "target_webcam_loop"
            Me.Columntarget_enter_recover_timeOut.Caption = "target_enter_recover_timeOut"
            Me.Columntarget_not_available_timeout.Caption = "target_not_available_timeout"
            Me.Columntarget_renew_result_sent.Caption = "target_renew_result_sent"
            Me.Columntarget_result_sent_again.Caption = "target_result_sent_again"
            Me.Columntarget_INSTRUMENT_STARTED_timeout.Caption = "target_INSTRUMENT_STARTED_timeout"
            Me.columntarget_DEBUG_AUTO_INC.Caption = "target_DEBUG_AUTO_INC"
            Me.Columntarget_result_millisec.Caption = "target_result_millisec"
            Me.Columntarget_INSTRUMENT_STARTED_millisec.Caption = "target_INSTRUMENT_STARTED_millisec"
            Me.Columntarget_not_available_millisec.Caption = "target_not_available_millisec"
            Me.Columntarget_renew_result_sent_millisec.Caption = "target_renew_result_sent_millisec"
            Me.columntarget_auto_start.Caption = "target_auto_start"
        End Sub
        
    End Class
    
End Class
