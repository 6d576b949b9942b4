Imports Microsoft.Win32
Imports Microsoft.Reporting.WinForms
Partial Public Class PalmMaster
    Inherits System.Windows.Forms.Form

End Class
