Module EventAPC2
    ''' <summary>
    ''' The callback that the driver's thread runs each time the registered event is set.
    ''' </summary>
    Public Delegate Sub ApcCallback(ByVal Param As Integer)
    Declare Function RegisterApcFunc Lib "EventAPC2.dll" (ByRef hEvent As Integer, ByVal FuncAddr As ApcCallback, ByVal Param As Integer) As Integer
    Declare Function RemoveApcFunc Lib "EventAPC2.dll" (ByRef hEvent As Integer) As Integer
    Declare Function CloseHandle Lib "kernel32" Alias "CloseHandle" (ByVal hObject As Integer) As Integer
End Module
