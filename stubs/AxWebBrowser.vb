' Stand-in for the ActiveX wrapper AxSHDocVw.AxWebBrowser, which no registry serves and which needs COM:
' Form1 only constructs it, so it holds nothing.
Namespace AxSHDocVw

    Public Class AxWebBrowser
    End Class

End Namespace
