' Declares an empty class, importing the Windows Forms namespace for its use.
Imports System.Windows.Forms

Public Class SkyDriveclick

End Class
