''' <summary>
''' Every entry point is bound by its Alias name in Enc7480.dll, which is loaded at the first call.
''' If the DLL or an export is missing, the exception is raised at that call, not at startup. Short
''' is marshaled as a 16-bit value and Integer as a 32-bit signed value, so each native export must
''' use these same widths. Encoder counts therefore run from -2147483648 to 2147483647. A 32-bit
''' port state with bit 31 set reads as a negative Integer: &amp;H80000000 is -2147483648. Test
''' single bits with And masks rather than by sign or magnitude. Per-axis and per-bit calls take no
''' card number, while port, latch-status and trigger-channel calls do.
''' </summary>
Module Enc7480
    ''' <summary>
    ''' This sits above Enc7480_Init, but the Init comment still applies. Call it only after Init
    ''' has returned a card count above zero. Cards are numbered from 0 in order, so cardno stays
    ''' below that count.
    ''' </summary>
    Public Declare Sub Enc7480_Led_Logic Lib "Enc7480.dll" Alias "Enc7480_Led_Logic" (ByVal cardno As Short, ByVal Logic As Short)

    '********************************************************************
    '* 输入参数：无
    '* 输出参数：无
    '* 返回参数：函数的执行状态---0: 初始化错误   >0：总共控制卡的数量
    '* 说    明：
    '*           1、执行其他动态库的函数之前必须首先调用该函数进行初始化
    '*           2、多卡系统中的卡号必须按顺序设置为卡0、卡1、卡2、卡3...
    '********************************************************************
    Public Declare Function Enc7480_Init Lib "Enc7480.dll" Alias "Enc7480_Init" () As Short
    '********************************************************************
    '* 输入参数：无
    '* 输出参数：无
    '* 返回参数：无
    '* 说    明：
    '*          1、在程序退出之前必须调用该函数，以便释放所占资源
    '********************************************************************
    Public Declare Sub Enc7480_Close Lib "Enc7480.dll" Alias "Enc7480_Close" ()
    '********************************************************************
    '* 输入参数：axis < 轴号 >
    '* 输出参数：无
    '* 返回参数：返回编码器计数值
    '********************************************************************
    Public Declare Function Enc7480_Get_Encoder Lib "Enc7480.dll" Alias "Enc7480_Get_Encoder" (ByVal axis As Short) As Integer
    '********************************************************************
    '* 输入参数：axis < 轴号 >
    '*           value<设置的值> <0x80000000 ~ 0x7FFFFFFF)
    '* 输出参数：无
    '* 返回参数：无
    '* 说    明：
    '*       1、用于设置编码器的值
    '*********************************************************************
    Public Declare Sub Enc7480_Set_Encoder Lib "Enc7480.dll" Alias "Enc7480_Set_Encoder" (ByVal axis As Short, ByVal value As Integer)

    '********************************************************************
    '* 输入参数：axis < 轴号 >
    '* 输出参数：无
    '* 返回参数：捕获的编码器的值
    '* 说    明：
    '*       1、锁存器捕获到的编码器的值
    '*********************************************************************
    Public Declare Function Enc7480_Get_LatchValue Lib "Enc7480.dll" Alias "Enc7480_Get_LatchValue" (ByVal axis As Short) As Integer

    '********************************************************************
    '* 输入参数：axis < 轴号 >
    '*         : mode < 计数模式 >
    '          =0，正交计数 , =1, 脉冲 +方向计数 , =2 放向 +脉冲计数
    '* 输出参数：无
    '* 返回参数：无
    '* 说    明：
    '*       1、用于设置编码计数器模式
    '*********************************************************************
    Public Declare Sub Enc7480_Count_Config Lib "Enc7480.dll" Alias "Enc7480_Count_Config" (ByVal axis As Short, ByVal mode As Short)

    '*********************************************************************
    '* 输入参数：bitno < 输出位号 >
    '*          Off_On < 0:关 ;  1 :开 >
    '* 输出参数：无
    '* 返回参数：无
    '* 说    明：设置某位数字量输出
    '*********************************************************************
    Public Declare Sub Enc7480_Write_OutBit Lib "Enc7480.dll" Alias "Enc7480_Write_OutBit" (ByVal bitno As Short, ByVal Off_On As Short)
    '*********************************************************************
    '* 输入参数：cardno 卡号
    '*          value 设置的输出端口的32位状态
    '* 输出参数：无
    '* 返回参数：无
    '* 说    明：设置全部数字量输出
    '*********************************************************************
    Public Declare Sub Enc7480_Write_OutPort Lib "Enc7480.dll" Alias "Enc7480_Write_OutPort" (ByVal cardno As Short, ByVal value As Integer)
    '*********************************************************************
    '* 输入参数：cardno 卡号
    '* 输出参数：无
    '* 返回参数：返回输出端口的32位状态
    '*********************************************************************
    Public Declare Function Enc7480_Read_OutPort Lib "Enc7480.dll" Alias "Enc7480_Read_OutPort" (ByVal cardno As Short) As Integer
    '*********************************************************************
    '* 输入参数：cardno 卡号
    '* 输出参数：无
    '* 返回参数：返回读取的32位端口的状态
    '*********************************************************************
    Public Declare Function Enc7480_Read_InPort Lib "Enc7480.dll" Alias "Enc7480_Read_InPort" (ByVal cardno As Short) As Integer
    '*********************************************************************
    '* 输入参数：Logic 0:低电平   1:高电平
    '* 输出参数：无
    '* 返回参数：无
    '*********************************************************************
    Public Declare Sub Enc7480_Set_Triger_Logic Lib "Enc7480.dll" Alias "Enc7480_Set_Triger_Logic" (ByVal Logic As Short)
    '*********************************************************************
    '* 输入参数：cardno卡号: Num 出发的通道号
    '*          : Num > 0:轴上的 1.2.3.4
    '*          : Num = 0          0号通道
    '* 输出参数：无
    '* 返回参数：无
    '*********************************************************************
    Public Declare Sub Enc7480_Triger_Chunnel Lib "Enc7480.dll" Alias "Enc7480_Triger_Chunnel" (ByVal cardno As Short, ByVal Num As Short)

    '*********************************************************************
    '* 输入参数：axis 轴号:  0,1,2,3用于锁存的轴号，
    '*          : enable: 0闭锁存器
    '*                    1使能锁存器（锁存器每次捕获都会自动关闭）
    '*          : Logic:锁存器的使能电平0: 低电平  1:高电平
    '* 输出参数：无
    '* 返回参数：无
    '* 说    明：设置锁存器的使能信号。
    '*********************************************************************
    Public Declare Sub Enc7480_Set_EZ_Logic Lib "Enc7480.dll" Alias "Enc7480_Set_EZ_Logic" (ByVal axis As Short, ByVal enable As Short, ByVal Logic As Short)
    '*********************************************************************
    '* 功能说明: 读锁存器的状态  该函数支持多卡操作
    '* 输入参数：cardno 卡号
    '* 输出参数：无
    '* 返回参数：函数的执行状态:>=0     返回锁存的个数
    '*********************************************************************
    Public Declare Function Enc7480_Read_Latch_Status Lib "Enc7480.dll" Alias "Enc7480_Read_Latch_Status" (ByVal cardno As Short) As Integer
    '*********************************************************************
    '* 功能说明: 复位锁存器的锁存状态  该函数支持多卡操作
    '* 输入参数：cardno 卡号
    '* 输出参数：无
    '* 返回参数：无
    '*********************************************************************
    Public Declare Sub Enc7480_Reset_Latch_Flag Lib "Enc7480.dll" Alias "Enc7480_Reset_Latch_Flag" (ByVal cardno As Short)

    '*********************************************************************
    '* 功能说明: 清除锁存器的计数器 该 函数支持多卡操作
    '* 输入参数：cardno 卡号
    '* 输出参数：无
    '* 返回参数：无
    '*********************************************************************
    Public Declare Sub Enc7480_Reset_Cls_Flag Lib "Enc7480.dll" Alias "Enc7480_Reset_Cls_Flag" (ByVal cardno As Short)

End Module
