''' <summary>
''' Holds shared card-number values, the Win32 millisecond tick counter and Enc7480.dll calls that
''' read one input or output bit, either on a given card or by bit number alone.
''' </summary>
Module ModuleInner
    Public UseCard As Short
    Public TotalCards As Short
    ''' <summary>
    ''' The tick count is read as a signed 32-bit value, so it turns negative after about 24.9 days
    ''' of uptime.
    ''' </summary>
    Public Declare Function GetTickCount Lib "kernel32" () As Integer

    Public Declare Function Enc7480_Read_OutBit Lib "Enc7480.dll" Alias "Enc7480_Read_OutBit" (ByVal card As Short, ByVal bitno As Short) As Short

    Public Declare Function Enc7480_Read_InBit Lib "Enc7480.dll" Alias "Enc7480_Read_InBit" (ByVal card As Short, ByVal bitno As Short) As Short

    Public Declare Function Enc7480_Get_OutBit Lib "Enc7480.dll" Alias "Enc7480_Get_OutBit" (ByVal bitno As Short) As Short

    Public Declare Function Enc7480_Get_InBit Lib "Enc7480.dll" Alias "Enc7480_Get_InBit" (ByVal bitno As Short) As Short

End Module
