' Stand-in for KellermanSoftware.NetFtpLibrary's FTP component, which is not served here: a plain
' component; the program calls none of its members.
Namespace KellermanSoftware.NetFtpLibrary
    Public Class FTP : Inherits System.ComponentModel.Component : End Class
End Namespace
