Imports XMsgLib
Imports System.Net
Imports System.IO
Imports System.Web


''' <summary>
''' Holds state that every request routine shares; Connect must run before any request so that URL
''' and webTimeout are set, and each request overwrites WebReq, Response, st and sr.
''' </summary>
Module MainModule

    ' SMS & Request Settings
    Public ObjMDI As MDIParent1
    Public ObjPayment As frmPayment
    Public ObjDetail As frmDetail
    Public ObjLast As frmLast
    ''' <summary>
    ''' Template that holds the &lt;mobile_number&gt; and &lt;message&gt; placeholders; each request
    ''' method fills them in a local copy, so the template itself stays reusable.
    ''' </summary>
    Public URL As String
    Public ResponseAnswer As String
    Public MessageTo As String
    Public PinNo As String
    ''' <summary>
    ''' Milliseconds applied to every WebRequest; Connect sets 20000, which is 20 seconds.
    ''' </summary>
    Public webTimeout As Integer
    Public WebReq As WebRequest
    Public Response As HttpWebResponse
    Public st As Stream
    Public sr As StreamReader
    ''' <summary>
    ''' Written only by MakeWebRequest; it is reset to "" at the start of each call, so it stays ""
    ''' when the number is empty or the request fails.
    ''' </summary>
    Public MainReturnStr As String
    Public NewsStr As String
    Public UserMobileNo As String
    Public PassOperatorName
    Public PassRechtype

    Public Sub Connect()
        Try
            URL = "http://recharge-gateway.example:8090/SmsRechargeRequest?Mob=<mobile_number>&message=<message>&source=GPRSAPP"
            webTimeout = 20000
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace, , "Error in Initialize")
        End Try
    End Sub
    ''' <summary>
    ''' Fills in the combo text from the first item whose first CurPos characters match the typed
    ''' text case-insensitively, and keeps the caret at CurPos; when no item matches, it removes the
    ''' character just before the caret.
    ''' </summary>
    Public Sub AutoCompleteCombo(ByVal sender As Object)
        Dim LocObj As ComboBox = CType(sender, ComboBox)
        Dim Index As Integer
        Dim Found As Boolean
        Dim PreTyped As String
        PreTyped = LocObj.Text
        Dim CurPos As Integer = LocObj.SelectionStart
        'Incremental Search -- try to find the pre-typed ( from 0 to curpos)
        If CurPos <> 0 Then  'not for Backspace
            Found = False
            For Index = 0 To LocObj.Items.Count - 1
                'if there is a match -> fill the rest
                If UCase(Mid(LocObj.Items(Index), 1, CurPos)) = UCase(Mid(PreTyped, 1, CurPos)) Then
                    LocObj.Text = LocObj.Items(Index)
                    LocObj.SelectionStart = CurPos
                    Found = True
                    Exit For
                End If

            Next
            If Not Found Then
                ' Example: text "Abx", caret 3, items {"Abc"}: "ABX" does not match "ABC", so the
                ' text becomes "Ab" & "" = "Ab" and the caret moves to 2.
                LocObj.Text = Mid(PreTyped, 1, CurPos - 1) & Mid(PreTyped, CurPos + 1)
                LocObj.SelectionStart = CurPos - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the space-separated SMS command: a prefix RR, STV or DTH, then operator, number,
    ''' amount and PinNo; e.g. "Recharge", "OP", "9000000000", 50 gives "RR OP 9000000000 50 "
    ''' followed by PinNo. Any other type yields "".
    ''' </summary>
    Public Function MakeHttpRechargeRequest(ByVal operatorname As String, ByVal amt As Integer, ByVal mobno As String, ByVal type As String)
        Try
            Dim SMSText As String = ""
            If type = "Recharge" Then
                SMSText = "RR " & operatorname & " " & mobno & " " & amt & " " & PinNo
            ElseIf type = "STV" Then
                SMSText = "STV " & operatorname & " " & mobno & " " & amt & " " & PinNo
            ElseIf type = "DTH" Then
                SMSText = "DTH " & operatorname & " " & mobno & " " & amt & " " & PinNo
            End If
            Return SMSText
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace, , "Error in MakeHttpRechargeRequest")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sends through MakeWebRequest with UserMobileNo as the Mob value; the server reply is then
    ''' available in MainReturnStr.
    ''' </summary>
    Public Function SendMessageToServices(ByVal SendMsg As String, ByVal reqType As String)
        Try
            MakeWebRequest(UserMobileNo, SendMsg, reqType)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace, , "Error in SendMessageToServices")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the trimmed message from mobnos and shows any non-empty trimmed reply in a "Recharge
    ''' Status" box; nothing is sent when mobnos is empty.
    ''' </summary>
    Public Sub MakeWebRechargeRequest(ByVal mobnos As String, ByVal message As String, ByVal operatorname As String, ByVal RType As String, ByVal Amt As String, ByVal RechargeMobile As String)
        Dim returnstr As String
        If mobnos <> "" Then
            message = Trim(message)
            Dim LocUrl As String = URL
            LocUrl = LocUrl.Replace("<mobile_number>", mobnos)
            ' UrlEncode turns the spaces in the command into '+' and escapes reserved characters,
            ' so the text stays inside the message parameter.
            LocUrl = LocUrl.Replace("<message>", System.Web.HttpUtility.UrlEncode(message))
            Try
                WebReq = HttpWebRequest.Create(LocUrl)
                WebReq.Timeout = webTimeout
                ' Blocks for up to webTimeout; a timeout or an HTTP error status throws a
                ' WebException, which the Catch below reports.
                Response = WebReq.GetResponse()
                st = Response.GetResponseStream()
                sr = New StreamReader(st)
                returnstr = sr.ReadToEnd()
                sr.Close()
                returnstr = Trim(returnstr)
                If returnstr <> "" Then
                    MsgBox(returnstr, , "Recharge Status")
                End If
            Catch ex As Exception
                MsgBox(ex.Message + vbCrLf + ex.StackTrace, , "Error in MakeWebRechargeRequest")
            Finally
                ' Response is a module field, so it is closed here whether the read succeeded or
                ' threw.
                If Not IsNothing(Response) Then Response.Close()
            End Try

        End If


    End Sub
    ''' <summary>
    ''' Unlike the other senders, this one does not trim the message before encoding it; it returns
    ''' the trimmed reply text.
    ''' </summary>
    Public Function MakeWebLoginRequest(ByVal mobnos As String, ByVal message As String)
        Dim ReturnStr As String = ""
        If mobnos <> "" Then
            Dim LocUrl As String = URL
            LocUrl = LocUrl.Replace("<mobile_number>", mobnos)
            LocUrl = LocUrl.Replace("<message>", System.Web.HttpUtility.UrlEncode(message))
            Try
                WebReq = HttpWebRequest.Create(LocUrl)
                WebReq.Timeout = webTimeout
                Response = WebReq.GetResponse()
                st = Response.GetResponseStream()
                sr = New StreamReader(st)
                ReturnStr = sr.ReadToEnd()
                sr.Close()
                ReturnStr = Trim(ReturnStr)
                Return ReturnStr
            Catch ex As Exception
                MsgBox(ex.Message + vbCrLf + ex.StackTrace, , "Error in MakeWebLoginRequest")
                Return False
            Finally
                If Not IsNothing(Response) Then Response.Close()
            End Try
        End If


    End Function

    ''' <summary>
    ''' Sends the message, returns the trimmed reply and copies it to MainReturnStr, and for
    ''' BalanceEnq also updates the balance label on ObjMDI.
    ''' </summary>
    Public Function MakeWebRequest(ByVal mobnos As String, ByVal message As String, ByVal Requesttype As String) As String

        Dim ReturnStr As String
        MainReturnStr = ""
        If mobnos <> "" Then
            message = Trim(message)

            Dim LocUrl As String = URL
            LocUrl = LocUrl.Replace("<mobile_number>", mobnos)
            LocUrl = LocUrl.Replace("<message>", System.Web.HttpUtility.UrlEncode(message))
            Try
                WebReq = HttpWebRequest.Create(LocUrl)
                WebReq.Timeout = webTimeout
                Response = WebReq.GetResponse()
                st = Response.GetResponseStream()
                sr = New StreamReader(st)
                ReturnStr = sr.ReadToEnd
                sr.Close()

                ReturnStr = Trim(ReturnStr)
                If ReturnStr <> "" Then
                    If Requesttype = "CheckStatus" Then
                        Dim mystr As String
                        Dim Acc() As String
                        If ReturnStr.Contains("Status") Then
                            mystr = ReturnStr
                            ' Normalises ':' and '*' to commas so that a single Split(",")
                            ' separates every field of the status reply.
                            mystr = mystr.Replace(":", ",")
                            mystr = mystr.Replace("*", ",")
                            Acc = mystr.Split(",")

                        End If
                    ElseIf Requesttype = "BalanceEnq" Then
                        ' Example: "Your balance is 250.00" splits on single spaces into Your,
                        ' balance, is, 250.00, so index 3 gives "Balance : 250.00"; ObjMDI must
                        ' already be set.
                        If ReturnStr.ToLower.Contains("your balance is") Then
                            Dim mystr As String
                            mystr = ReturnStr
                            ' Removes "and" wherever it occurs, even inside words, before the
                            ' split, so the amount must remain the fourth space-separated token.
                            mystr = mystr.Replace("and", "")
                            Dim ary As String() = mystr.Split(" ")
                            ObjMDI.lblbalance.Text = "Balance : " & Trim(ary(3))
                        End If
                    End If
                End If
                MainReturnStr = ReturnStr
                Return ReturnStr
            Catch ex As Exception
                MsgBox(ex.Message + vbCrLf + ex.StackTrace, , "Error in MakeWebRequest")
                ' On failure the caller gets "" and MainReturnStr keeps the "" set at entry.
                Return ""
            Finally
                If Not IsNothing(Response) Then Response.Close()
            End Try

        End If

    End Function

End Module
