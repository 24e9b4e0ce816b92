''' <summary>
''' Declares a public class with no members, fields or behaviour.
''' </summary>
Public Class frm_non_usata

End Class
