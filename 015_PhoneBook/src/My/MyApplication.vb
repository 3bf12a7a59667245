Imports Microsoft.Win32
Imports System.Runtime.InteropServices.Marshal
Namespace My
    Partial Friend Class MyApplication
    End Class
End Namespace
