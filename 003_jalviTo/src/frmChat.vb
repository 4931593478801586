''' <summary>
''' Declares the public class frmChat with an empty body and no members.
''' </summary>
Public Class frmChat

End Class
