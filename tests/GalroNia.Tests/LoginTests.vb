Imports Xunit

''' <summary>
''' Checks logging in, the refusals and the close confirmation, each test against a fresh gateway
''' started with one account.
''' </summary>
Public Class LoginTests
    Inherits ProgramTest

    <Fact>
    Public Sub TheRightPinOpensTheMainWindowWithTheGatewaysNews()
        Assert.Empty(Login(Mobile, Pin))
        Assert.True(ObjMDI.Visible)
        Assert.Empty(Application.OpenForms.OfType(Of frmLogin))
        ' The news box holds exactly 100 characters. Searching the text written twice finds News
        ' even where it runs off the end and continues at the start.
        Assert.Equal(100, ObjMDI.txtnews.Text.Length)
        Assert.Contains(News, ObjMDI.txtnews.Text & ObjMDI.txtnews.Text)
    End Sub

    <Fact>
    Public Sub AWrongPinShowsTheRefusalAndOpensNoMainWindow()
        ' The gateway compares the last word of "LOGIN 9999" with the account's PIN and refuses
        ' it.
        Assert.Equal({"Login: Invalid PIN"}, Login(Mobile, "9999"))
        Assert.Empty(Application.OpenForms.OfType(Of MDIParent1))
    End Sub

    <Fact>
    Public Sub AnEmptyPinIsRefused()
        Assert.Equal({"Can't Empty: Enter Pin No"}, Login(Mobile, ""))
    End Sub

    <Fact>
    Public Sub LogoutOrClosingAsksAndNoKeepsTheMainWindow()
        Login(Mobile, Pin)
        ' Answering No, whether after the Logout button or after closing, must leave the main
        ' window open.
        Assert.Equal({"Confirm: Do you really want to close application?"}, Boxes(AddressOf ObjMDI.btnLogout.PerformClick, DialogResult.No))
        Assert.Equal({"Confirm: Do you really want to close application?"}, Boxes(AddressOf ObjMDI.Close, DialogResult.No))
        Assert.True(ObjMDI.Visible)
    End Sub
End Class
