Imports Xunit

''' <summary>
''' Checks the main window's recharge, search, balance and downline actions after logging in, each
''' test against a fresh gateway holding 5000.
''' </summary>
Public Class MainWindowTests
    Inherits ProgramTest

    Public Sub New()
        Login(Mobile, Pin)
    End Sub

    <Fact>
    Public Sub EachRechargeTypeFillsTheCompanyListWithItsOperators()
        ObjMDI.rbstv.Checked = True
        Assert.Equal({"BSNL", "Docomo", "Videocon", "Uninor"}, ObjMDI.cmbcompany.Items.Cast(Of String))
        ObjMDI.rbdth.Checked = True
        Assert.Equal({"Airtel", "BigTV", "DishTV", "SunTV", "TataSky", "VideoconD2H"}, ObjMDI.cmbcompany.Items.Cast(Of String))
        ObjMDI.rbrecharge.Checked = True
        Assert.Equal(12, ObjMDI.cmbcompany.Items.Count)
        Assert.Contains("Vodafone", ObjMDI.cmbcompany.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub TypingInTheCompanyBoxCompletesAnOperatorAndTakesBackALetterThatMatchesNone()
        ' Setting SelectedText acts like typing one letter at the caret, and after "v" and "o" the
        ' box completes to Vodafone.
        ObjMDI.cmbcompany.SelectedText = "v"
        ObjMDI.cmbcompany.SelectedText = "o"
        Assert.Equal("Vodafone", ObjMDI.cmbcompany.Text)
        ' After "Vo", "x" matches no operator, so the letter is taken back and the caret stays
        ' after the two typed letters.
        ObjMDI.cmbcompany.SelectedText = "x"
        Assert.Equal("Vodafone", ObjMDI.cmbcompany.Text)
        Assert.Equal(2, ObjMDI.cmbcompany.SelectionStart)
    End Sub

    <Fact>
    Public Sub RechargeShowsTheGatewaysAnswerAndClearsTheInputs()
        ' The gateway numbers recharges from 1001, and the 10 comes off the starting 5000, leaving
        ' 4990.
        Assert.Equal({"Recharge Status: Txn Id:1001 Status:Success Airtel 9111111111 10 Balance:4990"}, Recharge("9111111111", "Airtel", "10"))
        Assert.Equal("", ObjMDI.txtmobileno.Text & ObjMDI.cmbcompany.Text & ObjMDI.txtamount.Text)
        ' The recharged number is copied into the search box, and the status search test relies on
        ' this.
        Assert.Equal("9111111111", ObjMDI.txtsmobileno.Text)
    End Sub

    <Fact>
    Public Sub ARechargeOverTheBalanceIsRefused()
        ' 6000 is more than the 5000 balance.
        Assert.Equal({"Recharge Status: Insufficient Balance"}, Recharge("9111111111", "Airtel", "6000"))
    End Sub

    <Fact>
    Public Sub BalanceEnquiryShowsTheBalanceInTheLabel()
        Recharge("9111111111", "Airtel", "10")
        Assert.Empty(Boxes(AddressOf ObjMDI.btnBalanceEnq.PerformClick))
        Assert.Equal("Balance : 4990", ObjMDI.lblbalance.Text)
    End Sub

    <Fact>
    Public Sub StatusSearchShowsEachRechargeToTheNumberOnALine()
        Recharge("9111111111", "Airtel", "10")
        Recharge("9111111111", "Idea", "20")
        ' No number is typed here; the search uses the one that the last recharge left in the
        ' search box.
        Dim shown As List(Of String) = Boxes(AddressOf ObjMDI.cmdsearch.PerformClick)
        Assert.Single(shown)
        ' The gateway separates records with "</br>", and the box shows each record on its own
        ' line, so only the first line carries the caption.
        Dim lines As String() = Split(shown(0), vbNewLine)
        Assert.StartsWith("Search: Txn Id:1001 Operator:Airtel Amount:10 Status:Success", lines(0))
        Assert.StartsWith("Txn Id:1002 Operator:Idea Amount:20 Status:Success", lines(1))
    End Sub

    <Fact>
    Public Sub AnEmptyFieldIsRefusedAndNothingIsSent()
        ' Each refusal comes before any request. The balance still reads 5000 afterwards, so
        ' neither the recharge nor the transfer reached the gateway.
        Assert.Equal({"Can't Empty: Select Company"}, Recharge("9111111111", "", "10"))
        Assert.Equal({"Can't Empty: Enter Amount"}, Transfer("9000000002", ""))
        Assert.Equal({"Can't Empty: Enter Mobile Number"}, Boxes(AddressOf ObjMDI.cmdsearch.PerformClick))
        Boxes(AddressOf ObjMDI.btnBalanceEnq.PerformClick)
        Assert.Equal("Balance : 5000", ObjMDI.lblbalance.Text)
    End Sub

    <Fact>
    Public Sub RegistrationSendsTheNameWithoutSpaces()
        ' The gateway splits a command on spaces and Reg needs exactly four words, so "Ravi Kumar"
        ' must arrive as one word.
        Assert.Equal({"Registration: User RaviKumar registered with mobile number 9000000002"}, Register("Ravi Kumar", "9000000002"))
        Assert.False(ObjMDI.PanelUser.Visible)
    End Sub

    <Fact>
    Public Sub PaymentTransferMovesTheAmountToTheDownline()
        Register("Ravi", "9000000002")
        ' Ravi goes from 0 to 100 and the user from 5000 to 4900. The user's name is its mobile
        ' number because the gateway names its first account that way.
        Assert.Equal({"Payment Transfer: Transfer of 100 done. Ravi balance: 100, 9000000001 balance: 4900"}, Transfer("9000000002", "100"))
        Assert.False(ObjMDI.PanelPayment.Visible)
    End Sub

    <Fact>
    Public Sub PaymentTransferToAnAccountOutsideTheDownlineIsRefused()
        ' 9000000009 was never registered, so it fails the downline check.
        Assert.Equal({"Payment Transfer: 9000000009 is not in your downline"}, Transfer("9000000009", "100"))
    End Sub

    <Fact>
    Public Sub PaymentRevertMovesTheAmountBack()
        Register("Ravi", "9000000002")
        Transfer("9000000002", "100")
        Assert.Equal({"Payment Revert: Revert of 30 done. 9000000001 balance: 4930, Ravi balance: 70"}, Revert("9000000002", "30"))
    End Sub

    <Fact>
    Public Sub DownlineBalanceShowsTheAccountsBalance()
        Register("Ravi", "9000000002")
        Transfer("9000000002", "100")
        Assert.Equal({"Downline Balance: Balance of Ravi (9000000002) is 100"}, Panel(ObjMDI.btnDownlineBalance, ObjMDI.btndok, "9000000002"))
    End Sub

    <Fact>
    Public Sub ViewPaymentListsTheTransfersInItsGrid()
        Register("Ravi", "9000000002")
        Transfer("9000000002", "100")
        Assert.Empty(Boxes(AddressOf ObjMDI.btnViewPayment.PerformClick))
        Dim shown As String() = Rows(ObjPayment.dgvdetail)
        Assert.Single(shown)
        Assert.StartsWith("9000000001,Transfer,Debit,100,Ravi,9000000001,0,100,5000,4900,GPRSAPP,127.0.0.1,", shown(0))
        Assert.Equal("1 Records", ObjPayment.lblcount.Text)
    End Sub
End Class
