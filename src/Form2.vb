''' <summary>
''' Settings dialog, opened modally from the gear button on Form1's title bar. Nothing in the
''' program reads a setting, so it holds no controls.
''' </summary>
Public Class Form2

End Class
