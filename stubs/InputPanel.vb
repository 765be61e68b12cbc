' Stand-in for Microsoft.WindowsCE.Forms.InputPanel, the handheld's soft keyboard (a device part
' that does not exist here). It only keeps the Enabled flag that Lizenzschlüssel switches.
Namespace Global.Microsoft.WindowsCE.Forms
    Public Class InputPanel
        Public Property Enabled As Boolean
    End Class
End Namespace
