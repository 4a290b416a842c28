' Stand-in for the Pocket PC's soft keyboard (Microsoft.WindowsCE.Forms.InputPanel), a device class
' that exists only on Windows CE. It only remembers whether the keyboard was asked to show; no
' keyboard appears.
Public Class InputPanel

    Public Property Enabled As Boolean

End Class
