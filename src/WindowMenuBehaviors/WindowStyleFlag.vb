' Combinable Win32 style bits controlling a window's system menu and minimize/maximize buttons.
Namespace WindowMenuBehaviors
    <Flags>
    Public Enum WindowStyleFlag As UInteger
        WS_SYSMENU = &H80000
        WS_MINIMIZEBOX = &H20000
        WS_MAXIMIZEBOX = &H10000
    End Enum

End Namespace
