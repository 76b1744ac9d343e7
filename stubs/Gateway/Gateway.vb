' Stands in for the recharge gateway, the maker's server that can't be had here. It listens on
' port 8090 (for recharge-gateway.example and api.example alike), keeps its accounts in memory and
' answers each command of the program from them.
' Start: Gateway.exe <mobile> <pin> <balance> [news]
Imports System.Net

''' <summary>
''' Runs an endless HTTP loop on port 8090 that passes each request's Mob, message and source query
''' values, with the caller's IP, to Answer and writes back its string reply as UTF-8. Answer splits
''' the message on spaces and looks up the sender by Mob. It answers NEWS without a PIN; every other
''' command needs the last word to equal the sender's PIN and is dispatched on the first word. All
''' state lives in module-level collections: accounts keyed by mobile, recharges as string arrays,
''' and transfer records. Register sets each new account's parent to the sender, and Downline limits
''' TFR, RET and CHKBAL to those children.
''' </summary>
Module Gateway

    Class Account
        Public Name, Mobile, Pin, Parent As String
        Public Balance As Decimal
    End Class

    ' A transfer record: Payment Type, Amount, credited and debited accounts, their balances
    ' before and after, source, IP address and date-time.
    Class Transfer
        Public Kind As String, Amount As Decimal, Credit, Debit As Account
        Public CrOpening, CrClosing, DrOpening, DrClosing As Decimal
        Public Source, IP, Time As String
    End Class

    ReadOnly Accounts As New Dictionary(Of String, Account)
    ' Recharges as their nine fields, with the sender's mobile number in front.
    ReadOnly Recharges As New List(Of String())
    ReadOnly Transfers As New List(Of Transfer)
    Dim News As String = ""

    Sub Main(ByVal args() As String)
        Accounts(args(0)) = New Account With {.Name = args(0), .Mobile = args(0), .Pin = args(1), .Balance = CDec(args(2))}
        If args.Length > 3 Then News = args(3)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:8090/")
        listener.Start()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim request As HttpListenerRequest = context.Request
            Dim reply As Byte() = Text.Encoding.UTF8.GetBytes(Answer(request.QueryString("Mob"), request.QueryString("message"),
                request.QueryString("source"), request.RemoteEndPoint.Address.ToString()))
            context.Response.OutputStream.Write(reply, 0, reply.Length)
            context.Response.Close()
        Loop
    End Sub

    Function Answer(ByVal mob As String, ByVal message As String, ByVal source As String, ByVal ip As String) As String
        Dim words() As String = (message & "").Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim user As Account = Nothing
        If mob Is Nothing OrElse words.Length = 0 OrElse Not Accounts.TryGetValue(mob, user) Then Return "Unknown mobile number"
        Dim command As String = words(0).ToUpper()
        If command = "NEWS" Then Return "([{""val"":""" & News & """}])"
        If words(words.Length - 1) <> user.Pin Then Return "Invalid PIN"
        Select Case command
            Case "LOGIN"
                Return "True"
            Case "REG"
                Return Register(user, words)
            Case "RR", "STV", "DTH"
                If words.Length <> 5 Then Return "Format: " & command & " <operator> <mobile> <amount> <pin>"
                Return Recharge(user, If(command = "RR", "Recharge", command), words(1), words(2), words(3))
            Case "BAL"
                Return "Your balance is " & user.Balance
            Case "STATUS"
                Dim found As New List(Of String)
                For Each r As String() In Recharges
                    If r(0) = user.Mobile AndAlso r(2) = words(1) Then
                        found.Add("Txn Id:" & r(1) & " Operator:" & r(3) & " Amount:" & r(5) & " Status:" & r(6) & " Date:" & r(9))
                    End If
                Next
                If found.Count = 0 Then Return "No record found for " & words(1)
                Return String.Join("</br>", found)
            Case "LAST10"
                Dim last As New Text.StringBuilder()
                For Each r As String() In Enumerable.Reverse(Recharges).Where(Function(x) x(0) = user.Mobile).Take(10)
                    last.Append(String.Join(",", r.Skip(1)) & "</br>")
                Next
                Return last.ToString()
            Case "TFR", "RET"
                Dim child As Account = Downline(user, words(1))
                If child Is Nothing Then Return words(1) & " is not in your downline"
                If command = "TFR" Then Return Move("Transfer", child, user, words(2), source, ip)
                Return Move("Revert", user, child, words(2), source, ip)
            Case "BALANCETFR", "CRLIST", "DRLIST"
                Dim list As New Text.StringBuilder()
                For Each t As Transfer In Transfers
                    Dim credited As Boolean = t.Credit Is user
                    If (credited OrElse t.Debit Is user) AndAlso (command = "BALANCETFR" OrElse credited = (command = "CRLIST")) Then
                        list.Append(String.Join(",", user.Name, t.Kind, If(credited, "Credit", "Debit"), t.Amount, t.Credit.Name, t.Debit.Name,
                            t.CrOpening, t.CrClosing, t.DrOpening, t.DrClosing, t.Source, t.IP, t.Time) & "</br>")
                    End If
                Next
                Return list.ToString()
            Case "CHKBAL"
                Dim child As Account = Downline(user, words(1))
                If child Is Nothing Then Return words(1) & " is not in your downline"
                Return "Balance of " & child.Name & " (" & child.Mobile & ") is " & child.Balance
        End Select
        Return "Unknown command " & words(0)
    End Function

    ' The PIN that ends a Reg command is the sender's, as in every command; the gateway picks the new account's.
    Function Register(ByVal user As Account, ByVal words() As String) As String
        If words.Length <> 4 Then Return "Format: Reg <name> <mobile> <pin>"
        If Accounts.ContainsKey(words(2)) Then Return "Mobile number " & words(2) & " is already registered"
        Accounts(words(2)) = New Account With {.Name = words(1), .Mobile = words(2), .Pin = New Random().Next(1000, 10000).ToString(), .Parent = user.Mobile}
        Return "User " & words(1) & " registered with mobile number " & words(2)
    End Function

    Function Recharge(ByVal user As Account, ByVal type As String, ByVal operatorName As String, ByVal mobile As String, ByVal amountText As String) As String
        Dim amount As Decimal
        If Not Decimal.TryParse(amountText, amount) OrElse amount <= 0 Then Return "Invalid amount " & amountText
        If amount > user.Balance Then Return "Insufficient Balance"
        Dim opening As Decimal = user.Balance
        user.Balance -= amount
        Dim id As String = (Recharges.Count + 1001).ToString()
        Recharges.Add(New String() {user.Mobile, id, mobile, operatorName, type, amount, "Success", opening, user.Balance, Now.ToString("yyyy-MM-dd HH:mm:ss")})
        Return "Txn Id:" & id & " Status:Success " & operatorName & " " & mobile & " " & amount & " Balance:" & user.Balance
    End Function

    Function Downline(ByVal user As Account, ByVal mobile As String) As Account
        Dim child As Account = Nothing
        If Accounts.TryGetValue(mobile, child) AndAlso child.Parent = user.Mobile Then Return child
        Return Nothing
    End Function

    Function Move(ByVal kind As String, ByVal credit As Account, ByVal debit As Account, ByVal amountText As String, ByVal source As String, ByVal ip As String) As String
        Dim amount As Decimal
        If Not Decimal.TryParse(amountText, amount) OrElse amount <= 0 Then Return "Invalid amount " & amountText
        If amount > debit.Balance Then Return "Insufficient Balance"
        Dim t As New Transfer With {.Kind = kind, .Amount = amount, .Credit = credit, .Debit = debit, .CrOpening = credit.Balance,
            .DrOpening = debit.Balance, .Source = source, .IP = ip, .Time = Now.ToString("yyyy-MM-dd HH:mm:ss")}
        credit.Balance += amount
        debit.Balance -= amount
        t.CrClosing = credit.Balance
        t.DrClosing = debit.Balance
        Transfers.Add(t)
        Return kind & " of " & amount & " done. " & credit.Name & " balance: " & credit.Balance & ", " & debit.Name & " balance: " & debit.Balance
    End Function

End Module
