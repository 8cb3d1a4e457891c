Imports System.IO.Ports
Imports System.Math
Imports System.Timers
Imports System.Net.Mail
Imports NCDEnterprise
Imports NCDEnterprise.NCDController
Partial Public Class NCDLib
    Partial Public Class Wireless
        Partial Public Class S3B_API

        End Class
    End Class
End Class
