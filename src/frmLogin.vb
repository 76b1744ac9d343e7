''' <summary>
''' Checks that the mobile number and PIN are filled, then sends the gateway a LOGIN command. On
''' success it keeps both values in the shared UserMobileNo and PinNo, opens the main window in
''' ObjMDI and closes itself.
''' </summary>
Public Class frmLogin

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Connect()
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        If txtmobileno.Text = "" Then
            MsgBox("Enter Mobile Number", , "Can't Empty")
            txtmobileno.Focus()
        ElseIf txtpinno.Text = "" Then
            MsgBox("Enter Pin No", , "Can't Empty")
            txtpinno.Focus()
        Else
            Dim returnStr As String
            returnStr = MakeWebLoginRequest(txtmobileno.Text, "LOGIN " & txtpinno.Text)
            ' Only the exact reply "True" logs in. Any other reply, such as "Invalid PIN", is
            ' shown as it is under the caption Login.
            If returnStr = "True" Then
                UserMobileNo = txtmobileno.Text
                PinNo = txtpinno.Text
                ObjMDI = New MDIParent1
                ObjMDI.Show()
                Me.Close()
            Else
                MsgBox(returnStr, , "Login")
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
