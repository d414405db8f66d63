Namespace WindowMenuBehaviors
    'ウィンドウスタイル（取得用）
    ''' <summary>
    ''' Each value is a single distinct bit, so styles combine with Or and test with And.
    ''' </summary>
    <Flags>
    Public Enum WindowStyleFlag As UInteger
        WS_SYSMENU = &H80000UI
        WS_MINIMIZEBOX = &H20000UI
        WS_MAXIMIZEBOX = &H10000UI
    End Enum
End Namespace
