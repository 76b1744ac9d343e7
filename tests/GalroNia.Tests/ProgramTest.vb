Imports System.Reflection
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts a new gateway stand-in for each test, with one account of balance 5000, and closes the
''' program's windows after it.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    ''' <summary>
    ''' These values are sent to the gateway as its one account. The gateway also uses the mobile
    ''' number as that account's name, which is why expected rows show 9000000001 as a name.
    ''' </summary>
    Protected Const Mobile As String = "9000000001"
    Protected Const Pin As String = "4321"
    Protected Const News As String = "Offers today"
    Private ReadOnly gateway As Process

    Protected Sub New()
        ' The news is quoted so that its space keeps it as one argument. Each test gets its own
        ' gateway process, so it starts from 5000 with no recharges or transfers.
        gateway = Process.Start(New ProcessStartInfo("mono", "Gateway.exe " & Mobile & " " & Pin & " 5000 """ & News & """") With {
            .UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
        ' Waits up to 100 tries of 100 ms, about ten seconds, for port 8090 to accept a
        ' connection; after the last try it goes on regardless.
        For tries As Integer = 1 To 100
            Try
                Using New Net.Sockets.TcpClient("127.0.0.1", 8090)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because disposing a form removes it from OpenForms while the
        ' loop is running.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        gateway.Kill()
        ' Waiting for exit lets the next test's gateway take port 8090.
        gateway.WaitForExit()
    End Sub

    ''' <summary>Runs the action, answering each message box it opens; returns each box's "caption: text".</summary>
    Protected Shared Function Boxes(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim seen As New List(Of String)
        ' Message boxes are modal, so action() does not return until each box is answered. This
        ' timer ticks inside the box's own message loop and answers it there.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                        ' The caption is the box's Text, and the message is read by reflection
                        ' from the box form's private msgbox_text field.
                        seen.Add(box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        ' Setting DialogResult closes the modal box and makes the waiting MsgBox
                        ' call return this answer.
                        box.DialogResult = answer
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return seen
    End Function

    ''' <summary>Logs in through the login window that the program starts with.</summary>
    Protected Shared Function Login(ByVal mobileNo As String, ByVal pinNo As String) As List(Of String)
        ' A new login window is made each time, so a test can log in even after an earlier window
        ' has closed itself.
        Dim window As New frmLogin
        window.Show()
        window.txtmobileno.Text = mobileNo
        window.txtpinno.Text = pinNo
        Return Boxes(AddressOf window.btnLogin.PerformClick)
    End Function

    Protected Shared Function Recharge(ByVal number As String, ByVal company As String, ByVal amount As String) As List(Of String)
        ObjMDI.txtmobileno.Text = number
        ObjMDI.cmbcompany.Text = company
        ObjMDI.txtamount.Text = amount
        Return Boxes(AddressOf ObjMDI.btnMobileRecharge.PerformClick)
    End Function

    ''' <summary>Opens a panel of the main window with its button, fills its boxes and presses its Ok.</summary>
    Protected Shared Function Panel(ByVal opener As Button, ByVal ok As Button, ByVal ParamArray fields() As String) As List(Of String)
        opener.PerformClick()
        ' The panel's text boxes are filled in tab order, so fields go in the order the panel
        ' shows them; passing more fields than there are boxes throws.
        Dim inputs As TextBox() = ok.Parent.Controls.OfType(Of TextBox).OrderBy(Function(input) input.TabIndex).ToArray()
        For i As Integer = 0 To fields.Length - 1
            inputs(i).Text = fields(i)
        Next
        Return Boxes(AddressOf ok.PerformClick)
    End Function

    Protected Shared Function Register(ByVal name As String, ByVal number As String) As List(Of String)
        Return Panel(ObjMDI.btnRegistration, ObjMDI.btnuok, name, number)
    End Function

    Protected Shared Function Transfer(ByVal number As String, ByVal amount As String) As List(Of String)
        Return Panel(ObjMDI.btnPaymentTransfer, ObjMDI.btnpok, number, amount)
    End Function

    Protected Shared Function Revert(ByVal number As String, ByVal amount As String) As List(Of String)
        Return Panel(ObjMDI.btnPaymentRevert, ObjMDI.btnpok, number, amount)
    End Function

    Protected Shared Function Rows(ByVal grid As DataGridView) As String()
        ' Leaves out the grid's empty new-entry row and joins each row's cell values with commas.
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(row) Not row.IsNewRow).
            Select(Function(row) String.Join(",", row.Cells.Cast(Of DataGridViewCell).Select(Function(cell) cell.Value))).ToArray()
    End Function
End Class
