''' <summary>
''' The window FormAboutMe's CButton2 handler opens; no control of the about window raises that
''' handler, so it stays a plain form.
''' </summary>
Public Class frmMaleMan
    Inherits System.Windows.Forms.Form

End Class
