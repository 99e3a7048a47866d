' Stand-in for the HighDpiMode setting of newer .NET's Windows Forms application framework, which neither
' net48 nor Mono's library has. It only keeps the value: Mono does no DPI scaling.
Namespace Global.System.Windows.Forms
    Public Enum HighDpiMode
        DpiUnaware
    End Enum
End Namespace

Namespace My
    Partial Friend Class MyApplication
        Public Property HighDpiMode As Global.System.Windows.Forms.HighDpiMode
    End Class
End Namespace
