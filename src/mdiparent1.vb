' Runs the main window of a client that sends recharge, balance, payment and report commands to a
' remote service and shows the replies. Most actions build a space-separated command ending with
' the shared PinNo and pass it to SendMessageToServices or MakeWebRequest, then show MainReturnStr
' or open a report window. Three radio options decide both the company list that FillCombo fills
' and the recharge type that is sent. Two timers drive a scrolling news line: Timer2 fetches the
' text through ReadNews, and Timer1 rotates it one character per tick. Every close, from Logout or
' from the window itself, goes through one Yes/No prompt guarded by confirmClose.
Imports XMsgLib.Dlg
Public Class MDIParent1
    ''' <summary>
    ''' Shared by CloseApplication, FormClosing and the Logout button; it is False only while a
    ''' prompt is open, after a Yes, or after the prompt itself threw.
    ''' </summary>
    Private confirmClose As Boolean
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Set before ReadNews so that NewsStr still holds a headline when the fetch fails or
            ' returns an empty body, because ReadNews replaces it only on a non-empty reply.
            NewsStr = "Welcome to GalroNia System"
            Call ReadNews()
            ' All three entry panels start hidden; each is shown later by its own button and
            ' hidden again by its OK or Cancel button.
            Me.PanelPayment.Hide()
            Me.PanelDownlineBalance.Hide()
            Me.PanelUser.Hide()
            ' Setting confirmClose enables the close confirmation for the first close attempt.
            confirmClose = True
            ' Checking the recharge option raises its CheckedChanged handler when the value
            ' changes, which fills the company list through FillCombo before the user types a
            ' number.
            Me.rbrecharge.Checked = True
            txtmobileno.Focus()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Load")
        End Try
    End Sub
    Public Sub CloseApplication()
        ' confirmClose is cleared before the prompt so that the FormClosing raised by Application.Exit
        ' does not call back in and ask a second time.
        If confirmClose Then
            confirmClose = False
            Try
                Me.DialogResult = MessageBox.Show("Do you really want to close application?", _
                   "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If DialogResult = Windows.Forms.DialogResult.Yes Then
                    ' Timer1 is stopped before the message loop and the application are ended, so
                    ' the scrolling text stops changing while the form closes.
                    Timer1.Enabled = False
                    Application.ExitThread()
                    Application.Exit()
                ElseIf DialogResult = Windows.Forms.DialogResult.No Then
                    confirmClose = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Logout")
            End Try
        End If
    End Sub
    Private Sub MDIParent1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only while confirmClose is True; once CloseApplication has cleared it,
        ' closing goes ahead without asking. A No answer sets confirmClose again and cancels the close.
        If confirmClose Then
            ' If the prompt throws, the Catch leaves confirmClose False, so the next line does not
            ' cancel and the close goes ahead.
            CloseApplication()
            e.Cancel = confirmClose
        End If
    End Sub
    ''' <summary>
    ''' confirmClose is set again here so every Logout click shows the prompt, even after an earlier prompt
    ''' cleared it.
    ''' </summary>
    Private Sub btnLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogout.Click
        confirmClose = True
        CloseApplication()
    End Sub
    Private Sub btnBalanceEnq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBalanceEnq.Click
        Try
            Dim returnStr As String
            ' Only the exact reply "True" counts as sent; any other reply shows nothing here, and
            ' an exception goes to the error box.
            returnStr = MakeWebRequest(UserMobileNo, "BAL " & PinNo, "BalanceEnq")
            If returnStr = "True" Then
                MessageBox.Show("Balance request sent successfully...", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Balance Enquiry")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the company list for whichever of the three options is checked; if none is checked
    ''' the list stays empty. When one option replaces another, both raise CheckedChanged, so this
    ''' can run twice in a row, and the Clear first keeps the items from doubling.
    ''' </summary>
    Private Sub FillCombo()
        cmbcompany.Items.Clear()
        If rbrecharge.Checked Then
            cmbcompany.Items.Add("Aircel")
            cmbcompany.Items.Add("Airtel")
            cmbcompany.Items.Add("BSNL")
            cmbcompany.Items.Add("Docomo")
            cmbcompany.Items.Add("Idea")
            cmbcompany.Items.Add("MTS")
            cmbcompany.Items.Add("MTNL")
            cmbcompany.Items.Add("Loop")
            cmbcompany.Items.Add("Reliance")
            cmbcompany.Items.Add("Videocon")
            cmbcompany.Items.Add("Vodafone")
            cmbcompany.Items.Add("Uninor")
        ElseIf rbstv.Checked Then
            cmbcompany.Items.Add("BSNL")
            cmbcompany.Items.Add("Docomo")
            cmbcompany.Items.Add("Videocon")
            cmbcompany.Items.Add("Uninor")
        ElseIf rbdth.Checked Then
            cmbcompany.Items.Add("Airtel")
            cmbcompany.Items.Add("BigTV")
            cmbcompany.Items.Add("DishTV")
            cmbcompany.Items.Add("SunTV")
            cmbcompany.Items.Add("TataSky")
            cmbcompany.Items.Add("VideoconD2H")
        End If
        ' Focus returns to the number box after every refill so the user can keep typing.
        txtmobileno.Focus()
    End Sub
    Private Sub rbrecharge_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbrecharge.CheckedChanged
        FillCombo()
    End Sub
    Private Sub btnMobileRecharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMobileRecharge.Click
        Try
            ' Checks run in field order and stop at the first empty field, focusing it; only
            ' emptiness is tested, so any non-empty text in number or amount passes on.
            If txtmobileno.Text = "" Then
                MsgBox("Enter Mobile Number", , "Can't Empty")
                txtmobileno.Focus()
            ElseIf cmbcompany.Text = "" Then
                MsgBox("Select Company", , "Can't Empty")
                cmbcompany.Focus()
            ElseIf txtamount.Text = "" Then
                MsgBox("Enter Amount", , "Can't Empty")
                txtamount.Focus()
            Else
                Dim requestStr As String = ""
                ' The number is copied into the status search box before the fields are cleared
                ' below, so cmdsearch can look up this recharge afterwards.
                txtsmobileno.Text = txtmobileno.Text
                PassOperatorName = cmbcompany.Text
                ' If no option is checked, PassRechtype keeps whatever value it held from an
                ' earlier recharge.
                If rbrecharge.Checked Then
                    PassRechtype = "Recharge"
                ElseIf rbstv.Checked Then
                    PassRechtype = "STV"
                ElseIf rbdth.Checked Then
                    PassRechtype = "DTH"
                End If
                ' MakeHttpRechargeRequest only builds the command text; MakeWebRechargeRequest sends it
                ' together with the same operator, type, amount and number.
                requestStr = MakeHttpRechargeRequest(PassOperatorName, txtamount.Text, txtmobileno.Text, PassRechtype)
                MakeWebRechargeRequest(UserMobileNo, requestStr, PassOperatorName, PassRechtype, txtamount.Text, txtmobileno.Text)
                ' Only the entry fields are reset; the search box keeps the number for a later
                ' status check.
                txtmobileno.Clear()
                cmbcompany.Text = ""
                txtamount.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Recharge Click")
        End Try
    End Sub
    ''' <summary>
    ''' Rotates the text one character to the left by moving its first character to the end, so
    ''' "abcd" becomes "bcda"; an empty string is returned unchanged, because Remove(0, 1) would
    ''' throw on it.
    ''' </summary>
    Public Function MarqueeLeft(ByVal Text As String)
        If Text = "" Then Return Text
        Dim s As String = Text.Remove(0, 1)
        Dim c As String = Text.Chars(0)
        Return s & c
    End Function
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' DoEvents lets pending input run between ticks; each tick then shifts the news by one
        ' character, so a 100-character line returns to its start after 100 ticks.
        Application.DoEvents()
        txtnews.Text = MarqueeLeft(txtnews.Text)
    End Sub
    Private Sub rbstv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbstv.CheckedChanged
        FillCombo()
    End Sub
    Private Sub rbdth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbdth.CheckedChanged
        FillCombo()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Refreshes the headline on Timer2's interval, replacing the text that Timer1 is rotating,
        ' so the scroll restarts from the new text.
        ReadNews()
    End Sub
    Private Sub ReadNews()
        Try
            Dim myHttpWebRequest As System.Net.WebRequest
            Dim requestStr As String = "http://api.example:8090/SmsRechargeRequest?Mob=<mobile_number>&message=News&source=GPRSAPP"
            ' The placeholder is replaced with the shared UserMobileNo so the request carries the
            ' current user's number.
            requestStr = requestStr.Replace("<mobile_number>", UserMobileNo)
            myHttpWebRequest = System.Net.WebRequest.Create(requestStr)
            ' WebRequest.Timeout is in milliseconds; a timeout throws and ends in the error box at
            ' the bottom of this method.
            myHttpWebRequest.Timeout = webTimeout
            Dim myHttpWebResponse As System.Net.HttpWebResponse
            myHttpWebResponse = myHttpWebRequest.GetResponse()
            Dim myReceiveStream As System.IO.Stream = myHttpWebResponse.GetResponseStream()
            Dim myStreamReader As New System.IO.StreamReader(myReceiveStream)
            Dim returnStr As String
            returnStr = myStreamReader.ReadToEnd()
            myStreamReader.Close()
            returnStr = Trim(returnStr)

            If returnStr <> "" Then
                ' The body holds one value wrapped as ([{"val":"..."}]); the two Replace calls and
                ' the leading-quote strip peel that wrapper off. For the body ([{"val":"Hello"}])
                ' the first Replace leaves "Hello"}]), the second leaves "Hello, and the Substring
                ' gives Hello.
                returnStr = returnStr.Replace("([{""val"":", "")
                returnStr = returnStr.Replace("""}])", "")
                If returnStr.StartsWith("""") Then
                    returnStr = returnStr.Substring(1)
                End If
                NewsStr = returnStr
                Dim newsLength As Integer = Len(NewsStr)
                ' Short headlines are padded with spaces to 100 characters so the rotating text
                ' shows a gap between repeats; a 40-character headline gets 60 spaces, and a
                ' longer one is left as it is.
                If newsLength < 100 Then
                    NewsStr = NewsStr & Space(100 - newsLength)
                End If
                txtnews.Text = NewsStr
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Read News")
        End Try
    End Sub
    Private Sub cmbcompany_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcompany.TextChanged
        AutoCompleteCombo(sender)
    End Sub
    Private Sub btnCreditList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreditList.Click
        Try
            ' The request is sent first and the report window opened after it. ObjDetail is reused
            ' while it is still open and created again when it was never made or has been closed
            ' and disposed; the credit and debit lists share this one window and only change its
            ' title.
            SendMessageToServices("crlist " & PinNo, "Normal")
            If Not IsNothing(ObjDetail) Then
                If Not ObjDetail.IsDisposed Then
                    ObjDetail.Show()
                    ObjDetail.Text = "Credit List"
                    ObjDetail.BringToFront()
                Else
                    ObjDetail = New frmDetail
                    ObjDetail.Text = "Credit List"
                    ObjDetail.Show()
                End If
            Else
                ObjDetail = New frmDetail
                ObjDetail.Text = "Credit List"
                ObjDetail.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in CreditList")
        End Try
    End Sub
    Private Sub btnDebitList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDebitList.Click
        Try
            SendMessageToServices("drlist " & PinNo, "Normal")
            If Not IsNothing(ObjDetail) Then
                If Not ObjDetail.IsDisposed Then
                    ObjDetail.Show()
                    ObjDetail.Text = "Debit List"
                    ObjDetail.BringToFront()
                Else
                    ObjDetail = New frmDetail
                    ObjDetail.Text = "Debit List"
                    ObjDetail.Show()
                End If
            Else
                ObjDetail = New frmDetail
                ObjDetail.Text = "Debit List"
                ObjDetail.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in DebitList")
        End Try
    End Sub
    Private Sub btnLast25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast25.Click
        Try
            ' Same reuse pattern as the credit list, with the ObjLast window in place of
            ' ObjDetail.
            SendMessageToServices("LAST10 " & PinNo, "Normal")
            If Not IsNothing(ObjLast) Then
                If Not ObjLast.IsDisposed Then
                    ObjLast.Show()
                    ObjLast.BringToFront()
                Else
                    ObjLast = New frmLast
                    ObjLast.Show()
                End If
            Else
                ObjLast = New frmLast
                ObjLast.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Last 25 Transactions")
        End Try
    End Sub
    Private Sub btnPaymentTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaymentTransfer.Click
        Try
            txtpamount.Clear()
            txtpmobileno.Clear()
            ' The title label does double duty: btnpok reads it to choose between the transfer and
            ' revert commands, so this text must match the check there exactly.
            lblptitle.Text = "Payment Transfer"
            ' Each panel is placed at the same point every time it opens, so it covers the same
            ' part of the form.
            PanelPayment.Location = New Point(75, 60)
            PanelPayment.Show()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Payment Transfer")
        End Try
    End Sub
    Private Sub btnpcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpcancel.Click
        PanelPayment.Hide()
    End Sub
    Private Sub btnpok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpok.Click
        If txtpmobileno.Text = "" Then
            MsgBox("Enter Mobile Number", , "Can't Empty")
            txtpmobileno.Focus()
        ElseIf txtpamount.Text = "" Then
            MsgBox("Enter Amount", , "Can't Empty")
            txtpamount.Focus()
        Else
            Try
                Dim requestStr As String
                ' Any title other than "Payment Transfer" sends RET, so every button that opens
                ' this panel must set the label first. For number 1234567890 and amount 100 the
                ' command is TFR 1234567890 100 followed by PinNo.
                If lblptitle.Text = "Payment Transfer" Then
                    requestStr = "TFR " & txtpmobileno.Text & " " & txtpamount.Text & " " & PinNo
                Else
                    requestStr = "RET " & txtpmobileno.Text & " " & txtpamount.Text & " " & PinNo
                End If
                SendMessageToServices(requestStr, "Normal")
                ' MainReturnStr, read right after the call, is treated as the reply; an empty
                ' value shows no box, yet the panel still closes.
                If MainReturnStr <> "" Then
                    MsgBox(MainReturnStr, , lblptitle.Text)
                End If
                PanelPayment.Hide()
            Catch ex As Exception
                MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Payment Ok Click")
            End Try
        End If
    End Sub
    Private Sub btnPaymentRevert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaymentRevert.Click
        Try
            txtpamount.Clear()
            txtpmobileno.Clear()
            ' This title is the one that makes btnpok send RET instead of TFR.
            lblptitle.Text = "Payment Revert"
            PanelPayment.Location = New Point(75, 60)
            PanelPayment.Show()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Payment Revert")
        End Try
    End Sub
    Private Sub btnViewPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewPayment.Click
        Try
            ' Same reuse pattern as the credit list, with the ObjPayment window.
            SendMessageToServices("BalanceTfr " & PinNo, "Normal")
            If Not IsNothing(ObjPayment) Then
                If Not ObjPayment.IsDisposed Then
                    ObjPayment.Show()
                    ObjPayment.BringToFront()
                Else
                    ObjPayment = New frmPayment
                    ObjPayment.Show()
                End If
            Else
                ObjPayment = New frmPayment
                ObjPayment.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in View Payment")
        End Try
    End Sub
    Private Sub btndcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndcancel.Click
        PanelDownlineBalance.Hide()
    End Sub
    Private Sub btnDownlineBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownlineBalance.Click
        Try
            txtdmobileno.Clear()
            PanelDownlineBalance.Location = New Point(75, 60)
            PanelDownlineBalance.Show()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Downline Balance")
        End Try
    End Sub
    Private Sub btndok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndok.Click
        Try
            If txtdmobileno.Text = "" Then
                MsgBox("Enter Mobile Number", , "Can't Empty")
                txtdmobileno.Focus()
            Else
                Dim requestStr As String
                ' The command has the form CHKBAL, the downline number, then PinNo, each separated
                ' by one space.
                requestStr = "CHKBAL " & txtdmobileno.Text & " " & PinNo
                SendMessageToServices(requestStr, "Normal")
                If MainReturnStr <> "" Then
                    MsgBox(MainReturnStr, , "Downline Balance")
                End If
                ' The panel closes after each request, whether or not a reply was shown.
                PanelDownlineBalance.Hide()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Downline Balance Ok Click")
        End Try
    End Sub
    Private Sub btnRegistration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistration.Click
        Try
            txtuusername.Clear()
            txtumobileno.Clear()
            PanelUser.Location = New Point(75, 60)
            PanelUser.Show()
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Registration")
        End Try
    End Sub
    Private Sub btnucancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnucancel.Click
        PanelUser.Hide()
    End Sub
    Private Sub btnuok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnuok.Click
        Try
            If txtuusername.Text = "" Then
                MsgBox("Enter User Name", , "Can't Empty")
                txtuusername.Focus()
            ElseIf txtumobileno.Text = "" Then
                MsgBox("Enter Mobile Number", , "Can't Empty")
                txtumobileno.Focus()
            Else
                Dim requestStr As String
                Dim tmpUserStr As String
                tmpUserStr = txtuusername.Text
                ' Spaces are removed so the name stays one space-separated field in the command; a
                ' name "ab cd" is sent as abcd, giving Reg abcd, then the number, then PinNo.
                tmpUserStr = tmpUserStr.Replace(" ", "")
                tmpUserStr.Trim()
                requestStr = "Reg " & tmpUserStr & " " & txtumobileno.Text & " " & PinNo
                SendMessageToServices(requestStr, "Normal")
                If MainReturnStr <> "" Then
                    MsgBox(MainReturnStr, , "Registration")
                End If
                PanelUser.Hide()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Registration Ok Click")
        End Try
    End Sub
    Private Sub cmdsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        Try
            If txtsmobileno.Text = "" Then
                MsgBox("Enter Mobile Number", , "Can't Empty")
                txtsmobileno.Focus()
            Else
                Dim requestStr As String
                ' Searches by the number in txtsmobileno, which the last recharge filled in and
                ' which the user may also edit by hand.
                requestStr = "STATUS " & txtsmobileno.Text & " " & PinNo
                SendMessageToServices(requestStr, "Normal")
                If MainReturnStr <> "" Then
                    ' The reply marks line breaks with </br>; turning them into new lines lets the
                    ' message box show one entry per line.
                    MainReturnStr = MainReturnStr.Replace("</br>", vbNewLine)
                    MsgBox(MainReturnStr, , "Search")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error in Search")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sets the imported dialog manager's font and colour and turns on its monitor, then shows
        ' a sample box to try those settings.
        DlgMgr.AssignMessageFont("Arial", 27, 0, 1, 0, 0, 0)
        DlgMgr.MessageFontColor = Color.Lavender
        DlgMgr.DlgMonitorEnabled = True
        MessageBox.Show("This is a test!", "Extended MessageBox .NET Assembly", _
            MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
    End Sub


End Class
