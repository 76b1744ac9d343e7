''' <summary>
''' Adds nothing to frmPayment, so it looks and behaves exactly like that form.
''' </summary>
Public Class frmDetail
    Inherits frmPayment

End Class
