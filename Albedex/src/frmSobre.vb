''' <summary>
''' Form of another part of the program: nothing here shows it or uses a member.
''' </summary>
Public Class frmSobre
    Inherits System.Windows.Forms.Form
End Class
