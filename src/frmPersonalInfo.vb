''' <summary>
''' Opened by Form1's hidden "Persnol Information" button; the details themselves are typed on Form1.
''' </summary>
Public Class frmPersonalInfo

End Class
