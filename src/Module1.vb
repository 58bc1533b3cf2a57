' Declares the managed entry points into norbevia.dll: linking by port and baud rate or by TCP,
' device settings, and tag operations under EPC C1, GB and GJB headings, plus PSAM and SAM chip
' calls. The module has no fields, so any state that lasts between calls, such as an open link,
' lives inside the native library. Every function except UnLinkCom takes id as its first argument.
' Buffers cross as a ByRef Byte with no length, so the caller alone decides how much memory the
' native side may read or write, and each call returns an Integer whose meaning the DLL defines.
Option Strict Off
Option Explicit On

''' <summary>
''' Each Declare binds a member of this module to an export of norbevia.dll. The DLL is loaded only
''' when one of them is first called. A missing DLL or an absent export name therefore shows up at
''' that call, as DllNotFoundException or EntryPointNotFoundException, not at startup.
''' </summary>
Module Module1
    ''' <summary>
    ''' PORT and BaudRate pass as 32-bit values by value and nothing here checks them, so an
    ''' unsupported value reaches the DLL unchanged and any rejection shows only in the returned
    ''' Integer.
    ''' </summary>
    Public Declare Function LinkCom Lib "norbevia.dll" (ByVal id As Integer, ByVal PORT As Integer, ByVal BaudRate As Integer) As Integer
    ''' <summary>
    ''' UnLinkCom is the one declaration without an id, so it cannot say which device to release;
    ''' whatever link it closes is tracked inside the DLL.
    ''' </summary>
    Public Declare Function UnLinkCom Lib "norbevia.dll" () As Integer
    Public Declare Function Link_Reader Lib "norbevia.dll" (ByVal id As Integer) As Integer

    Public Declare Function DeviceRestore Lib "norbevia.dll" (ByVal id As Integer) As Integer
    Public Declare Function DeviceReset Lib "norbevia.dll" (ByVal id As Integer) As Integer

    ''' <summary>
    ''' Nothing in this module records the rate, so after Set_Baud_Rate the caller holds the only
    ''' copy of the new value and must use it in any later LinkCom.
    ''' </summary>
    Public Declare Function Set_Baud_Rate Lib "norbevia.dll" (ByVal id As Integer, ByVal YBaudRate As Integer) As Integer

    Public Declare Function ALARM Lib "norbevia.dll" (ByVal id As Integer, ByVal mode As Integer, ByVal action As Integer, ByVal intervaltime As Integer, ByVal count As Integer) As Integer
    ''' <summary>
    ''' GetDeviceInfo and ReadDeviceNo write into the caller's array, while WriteDeviceNo takes
    ''' newid by value as an Integer, so reading and writing the number use different shapes.
    ''' </summary>
    Public Declare Function GetDeviceInfo Lib "norbevia.dll" (ByVal id As Integer, ByRef DeviceInfo As Byte) As Integer
    Public Declare Function ReadDeviceNo Lib "norbevia.dll" (ByVal id As Integer, ByRef deviceNo As Byte) As Integer
    Public Declare Function WriteDeviceNo Lib "norbevia.dll" (ByVal id As Integer, ByVal newid As Integer) As Integer


    ''' <summary>
    ''' The address goes in as bytes by reference rather than as a string, and with no length
    ''' argument the array must hold everything the DLL reads from it.
    ''' </summary>
    Public Declare Function TCP_LinkCom Lib "norbevia.dll" (ByVal id As Integer, ByVal port_address As Integer, ByRef ip_address As Byte) As Integer
    Public Declare Function Set_IP_Address Lib "norbevia.dll" (ByVal id As Integer, ByRef Address_Param As Byte) As Integer
    Public Declare Function Get_IP_Address Lib "norbevia.dll" (ByVal id As Integer, ByRef Address_Param As Byte) As Integer

    ''' <summary>
    ''' In each Get/Set pair below, one ByRef Byte carries a whole parameter block; the array has to
    ''' cover the full block for both reading and writing.
    ''' </summary>
    Public Declare Function Read_DeviceTemp Lib "norbevia.dll" (ByVal id As Integer, ByRef DeviceTemp As Byte) As Integer
    Public Declare Function Set_Work_Param Lib "norbevia.dll" (ByVal id As Integer, ByRef Work_Param As Byte) As Integer
    Public Declare Function Get_Work_Param Lib "norbevia.dll" (ByVal id As Integer, ByRef Work_Param As Byte) As Integer
    ''' <summary>
    ''' on_off is a Byte by value. With Option Strict Off, an Integer argument compiles and narrows
    ''' at the call: 1 passes as 1, while 256 throws OverflowException under default overflow
    ''' checking, before the DLL is entered.
    ''' </summary>
    Public Declare Function Set_R2000_ON_OFF Lib "norbevia.dll" (ByVal id As Integer, ByVal on_off As Byte) As Integer
    Public Declare Function Set_CW_ON_OFF Lib "norbevia.dll" (ByVal id As Integer, ByVal on_off As Byte) As Integer

    Public Declare Function Get_RF_Power Lib "norbevia.dll" (ByVal id As Integer, ByRef Attenuation As Byte) As Integer
    ''' <summary>
    ''' Active_ANT narrows from Integer the same way as on_off, so out-of-range values fail in
    ''' managed code and never reach the device.
    ''' </summary>
    Public Declare Function Set_Active_ANT Lib "norbevia.dll" (ByVal id As Integer, ByVal Active_ANT As Byte) As Integer
    Public Declare Function Set_CH_Active Lib "norbevia.dll" (ByVal id As Integer, ByRef CH_Active_Data As Byte) As Integer
    Public Declare Function Get_CH_Active Lib "norbevia.dll" (ByVal id As Integer, ByRef CH_Active_Data As Byte) As Integer

    Public Declare Function Set_Menjin_Param Lib "norbevia.dll" (ByVal id As Integer, ByRef CH_Active_Data As Byte) As Integer
    Public Declare Function Get_Menjin_Param Lib "norbevia.dll" (ByVal id As Integer, ByRef Menjin_Param As Byte) As Integer

    '' EPC C1 访问函数

    Public Declare Function EPC_Read_Select_Para Lib "norbevia.dll" (ByVal id As Integer, ByRef Select_Para As Byte) As Integer
    Public Declare Function EPC_Write_Select_Para Lib "norbevia.dll" (ByVal id As Integer, ByRef Select_Para As Byte) As Integer
    Public Declare Function EPC_Query_ON Lib "norbevia.dll" (ByVal id As Integer) As Integer

    ''' <summary>
    ''' Only Read_max crosses by value; the byte length of Tag_List is not passed, so the array must
    ''' be large enough for whatever the DLL writes for that many entries.
    ''' </summary>
    Public Declare Function EPC_Read_Tag_List Lib "norbevia.dll" (ByVal id As Integer, ByVal read_flag As Integer, ByVal Read_max As Integer, ByRef Tag_List As Byte) As Integer
    Public Declare Function EPC_Set_Pwd Lib "norbevia.dll" (ByVal id As Integer, ByVal Pwd_Flag As Integer, ByRef Access_pwd As Byte, ByRef Kill_Pwd As Byte) As Integer
    Public Declare Function EPC_Wake_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Wake_Para As Byte, ByRef Read_Data As Byte) As Integer

    ''' <summary>
    ''' EPC_Access_Proc takes only id, unlike GB_Access_Proc and GJB_Access_Proc, so any further
    ''' input it needs must already be held by the DLL from earlier calls.
    ''' </summary>
    Public Declare Function EPC_Access_Proc Lib "norbevia.dll" (ByVal id As Integer) As Integer

    ''' <summary>
    ''' Read_Para and Read_Data are separate references; the second array must be sized for the
    ''' reply, since no length tells the DLL where it ends.
    ''' </summary>
    Public Declare Function EPC_Read_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Read_Para As Byte, ByRef Read_Data As Byte) As Integer
    Public Declare Function EPC_Write_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Write_para As Byte) As Integer
    Public Declare Function EPC_Kill_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Kill_para As Byte) As Integer
    Public Declare Function EPC_Lock_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Lock_para As Byte) As Integer
    Public Declare Function EPC_Write_Block_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Write_para As Byte) As Integer
    Public Declare Function EPC_Write_Erase_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Write_para As Byte) As Integer

    Public Declare Function EPC_Halt_TAG Lib "norbevia.dll" (ByVal id As Integer) As Integer

    ''' <summary>
    ''' The two password buffers come in the opposite order to EPC_Set_Pwd (Kill before Access
    ''' here), and binding is by position, so swapping arrays between these calls passes each
    ''' password in the other's slot.
    ''' </summary>
    Public Declare Function EPC_Edit_TAG_Pwd Lib "norbevia.dll" (ByVal id As Integer, ByRef Kill_Pwd As Byte, ByRef Access_pwd As Byte) As Integer

    '' GB 访问函数

    Public Declare Function GB_Read_Select_Para Lib "norbevia.dll" (ByVal id As Integer, ByRef Select_Para As Byte) As Integer
    Public Declare Function GB_Write_Select_Para Lib "norbevia.dll" (ByVal id As Integer, ByRef Select_Para As Byte) As Integer
    Public Declare Function GB_Query_ON Lib "norbevia.dll" (ByVal id As Integer) As Integer

    Public Declare Function GB_Read_Tag_List Lib "norbevia.dll" (ByVal id As Integer, ByVal read_flag As Integer, ByVal Read_max As Integer, ByRef Tag_List As Byte) As Integer
    ''' <summary>
    ''' memory_type is an Integer here but a Byte in GB_Access_Proc, so the same value can pass here
    ''' yet throw OverflowException there if it exceeds 255.
    ''' </summary>
    Public Declare Function GB_Set_Pwd Lib "norbevia.dll" (ByVal id As Integer, ByVal Pwd_Flag As Integer, ByVal memory_type As Integer, ByRef Read_Pwd As Byte, ByRef Write_Pwd As Byte) As Integer
    Public Declare Function GB_Wake_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Wake_Para As Byte, ByRef Read_Data As Byte) As Integer

    ''' <summary>
    ''' Both selectors are Bytes by value and narrow from Integer at the call, as described above.
    ''' </summary>
    Public Declare Function GB_Access_Proc Lib "norbevia.dll" (ByVal id As Integer, ByVal memory_type As Byte, ByVal Pwd_type As Byte) As Integer

    Public Declare Function GB_Read_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Read_Para As Byte, ByRef Read_Data As Byte) As Integer
    Public Declare Function GB_Write_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Write_para As Byte) As Integer
    Public Declare Function GB_Kill_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Kill_para As Byte) As Integer
    Public Declare Function GB_Lock_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Lock_para As Byte) As Integer
    Public Declare Function GB_Erase_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Erase_para As Byte) As Integer

    Public Declare Function GB_Halt_TAG Lib "norbevia.dll" (ByVal id As Integer) As Integer

    Public Declare Function GB_Edit_TAG_Pwd Lib "norbevia.dll" (ByVal id As Integer, ByRef Write_para As Byte) As Integer

    Public Declare Function GB_Get_SecPara Lib "norbevia.dll" (ByVal id As Integer, ByRef SecPara As Byte) As Integer
    Public Declare Function GB_Set_SecPara Lib "norbevia.dll" (ByVal id As Integer, ByRef SecPara As Byte) As Integer
    Public Declare Function GB_Set_Auth_Pwd Lib "norbevia.dll" (ByVal id As Integer, ByRef Auth_Pwd As Byte) As Integer
    Public Declare Function GB_Sec_Comm Lib "norbevia.dll" (ByVal id As Integer) As Integer
    '' FD1215 PSAM 卡函数

    Public Declare Function GB_FD_Cust_Access Lib "norbevia.dll" (ByVal id As Integer, ByRef Pwd_Para As Byte) As Integer

    Public Declare Function GB_FD_Cust_Pwd_Write Lib "norbevia.dll" (ByVal id As Integer, ByRef Pwd_Para As Byte) As Integer
    Public Declare Function GB_FD_Cust_Pwd_Lock Lib "norbevia.dll" (ByVal id As Integer, ByRef Lock_para As Byte) As Integer
    Public Declare Function GB_FD_Cust_Init_End Lib "norbevia.dll" (ByVal id As Integer, ByRef Init_Para As Byte) As Integer
    Public Declare Function GB_FD_Cust_Lock_Info Lib "norbevia.dll" (ByVal id As Integer, ByRef Lock_Info As Byte) As Integer
    Public Declare Function GB_FD_Write_Auth_Pwd Lib "norbevia.dll" (ByVal id As Integer, ByRef Auth_para As Byte) As Integer

    ''' <summary>
    ''' All three arguments go by value, so GB_FD_Dual_Auth exchanges no buffer; GB_FD_Get_Diver_Key
    ''' below returns its result only through Out_Key.
    ''' </summary>
    Public Declare Function GB_FD_Dual_Auth Lib "norbevia.dll" (ByVal id As Integer, ByVal Diver_Enable As Integer, ByVal Auth_ID As Integer) As Integer
    Public Declare Function GB_FD_Get_Diver_Key Lib "norbevia.dll" (ByVal id As Integer, ByVal File_ID As Integer, ByRef Out_Key As Byte) As Integer


    '' GJB B 访问函数

    Public Declare Function GJB_Read_Select_Para Lib "norbevia.dll" (ByVal id As Integer, ByRef Select_Para As Byte) As Integer
    Public Declare Function GJB_Write_Select_Para Lib "norbevia.dll" (ByVal id As Integer, ByRef Select_Para As Byte) As Integer
    Public Declare Function GJB_Query_ON Lib "norbevia.dll" (ByVal id As Integer) As Integer

    Public Declare Function GJB_Read_Tag_List Lib "norbevia.dll" (ByVal id As Integer, ByVal read_flag As Integer, ByVal Read_max As Integer, ByRef Tag_List As Byte) As Integer
    ''' <summary>
    ''' GJB_Set_Pwd takes one buffer, where EPC_Set_Pwd and GB_Set_Pwd take two, so calling code
    ''' cannot be moved between tag families just by changing the prefix.
    ''' </summary>
    Public Declare Function GJB_Set_Pwd Lib "norbevia.dll" (ByVal id As Integer, ByVal Pwd_Flag As Integer, ByRef Write_para As Byte) As Integer
    Public Declare Function GJB_Wake_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Wake_Para As Byte, ByRef Read_Data As Byte) As Integer

    ''' <summary>
    ''' Only Pwd_type is passed, narrowing from Integer to Byte at the call.
    ''' </summary>
    Public Declare Function GJB_Access_Proc Lib "norbevia.dll" (ByVal id As Integer, ByVal Pwd_type As Byte) As Integer

    Public Declare Function GJB_Read_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Read_Para As Byte, ByRef Read_Data As Byte) As Integer
    Public Declare Function GJB_Write_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Write_para As Byte) As Integer
    Public Declare Function GJB_Kill_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Kill_para As Byte) As Integer
    Public Declare Function GJB_Lock_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Lock_para As Byte) As Integer
    Public Declare Function GJB_Erase_TAG Lib "norbevia.dll" (ByVal id As Integer, ByRef Erase_para As Byte) As Integer

    Public Declare Function GJB_Halt_TAG Lib "norbevia.dll" (ByVal id As Integer) As Integer

    Public Declare Function GJB_Edit_TAG_Pwd Lib "norbevia.dll" (ByVal id As Integer, ByRef Write_para As Byte) As Integer

    Public Declare Function GJB_Get_SecPara Lib "norbevia.dll" (ByVal id As Integer, ByRef SecPara As Byte) As Integer

    ''' <summary>
    ''' Read_Data receives the block contents and must be allocated by the caller beforehand; the
    ''' DLL gets no size for it.
    ''' </summary>
    Public Declare Function GJB_FD_Cust_Read_Block Lib "norbevia.dll" (ByVal id As Integer, ByRef Read_Para As Byte, ByRef Read_Data As Byte) As Integer
    Public Declare Function GJB_FD_Cust_Write_Block Lib "norbevia.dll" (ByVal id As Integer, ByRef Write_para As Byte) As Integer

    Public Declare Function GJB_FD_Cust_Erase_Block Lib "norbevia.dll" (ByVal id As Integer, ByRef Kill_para As Byte) As Integer
    Public Declare Function GJB_FD_Cust_Lock_Blck Lib "norbevia.dll" (ByVal id As Integer, ByRef Lock_para As Byte) As Integer
    Public Declare Function GJB_FD_Cust_Lock_Info Lib "norbevia.dll" (ByVal id As Integer, ByRef Erase_para As Byte) As Integer

    ''' <summary>
    ''' ATR receives the card's reset answer, with sam_num and power_flag by value; PSAM_Warm_Reset
    ''' fills the same kind of buffer without a power flag.
    ''' </summary>
    Public Declare Function PSAM_POWER_ON Lib "norbevia.dll" (ByVal id As Integer, ByVal sam_num As Integer, ByVal power_flag As Integer, ByRef ATR As Byte) As Integer

    Public Declare Function PSAM_Warm_Reset Lib "norbevia.dll" (ByVal id As Integer, ByVal sam_num As Integer, ByRef ATR As Byte) As Integer

    ''' <summary>
    ''' Command_code and ACK carry no lengths, so any length the DLL needs has to come from the
    ''' buffer contents or be fixed, and ACK must be large enough for the reply.
    ''' </summary>
    Public Declare Function PSAM_Command Lib "norbevia.dll" (ByVal id As Integer, ByRef Command_code As Byte, ByRef ACK As Byte) As Integer

    Public Declare Function PSAM_FD_Issue Lib "norbevia.dll" (ByVal id As Integer, ByRef Command_code As Byte, ByRef ACK As Byte) As Integer

    ''' <summary>
    ''' The three family Cust_Command declarations share one signature, so a single wrapper could
    ''' call any of them with the same pair of arrays.
    ''' </summary>
    Public Declare Function GB_TAG_Cust_Command Lib "norbevia.dll" (ByVal id As Integer, ByRef Comm_Para As Byte, ByRef Response_Data As Byte) As Integer
    Public Declare Function GJB_TAG_Cust_Command Lib "norbevia.dll" (ByVal id As Integer, ByRef Comm_Para As Byte, ByRef Response_Data As Byte) As Integer
    Public Declare Function EPC_TAG_Cust_Command Lib "norbevia.dll" (ByVal id As Integer, ByRef Comm_Para As Byte, ByRef Response_Data As Byte) As Integer

    '' FM1215M4 SAM芯片函数

    Public Declare Function FM151M_Get_ID Lib "norbevia.dll" (ByVal id As Integer, ByRef Response_Data As Byte) As Integer

    ''' <summary>
    ''' RN_Len travels by value apart from Response_Data; nothing links the two, so the array size
    ''' is the caller's responsibility.
    ''' </summary>
    Public Declare Function FM151M_Get_RN Lib "norbevia.dll" (ByVal id As Integer, ByVal RN_Len As Integer, ByRef Response_Data As Byte) As Integer
    Public Declare Function FM151M_Hash Lib "norbevia.dll" (ByVal id As Integer, ByRef Input_Data As Byte, ByRef Response_Data As Byte) As Integer
    ''' <summary>
    ''' Input_Data and Response_Data are separate arrays with no lengths; FM151M_Hash has the same
    ''' shape, and both rely on caller-sized buffers.
    ''' </summary>
    Public Declare Function FM151M_Cipher Lib "norbevia.dll" (ByVal id As Integer, ByRef Input_Data As Byte, ByRef Response_Data As Byte) As Integer
End Module
