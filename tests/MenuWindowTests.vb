''' <summary>
''' Clicks ribbon items of frmMain and the deposit button of a client form, and checks each by the
''' title of the window that opens. OpenedTitle runs each click while a 50 ms timer ticks. A modal
''' window keeps the click from returning, so the tick finds and closes it while the window's own
''' message loop runs. Once the click returns, OpenedTitle looks once more to catch a modeless
''' window. The expected titles are exact, including the trailing space after "Create Insurance".
''' </summary>
Public Class MenuWindowTests
    <Theory>
    <InlineData("User Master", GetType(frmUserMaster), "User Master")>
    <InlineData("Create Insurance", GetType(frmInsurance), "Create Insurance ")>
    <InlineData("Ledger Entry", GetType(frmLedgerEntry), "Ledger Entry - PAYMENT")>
    <InlineData("Print Design", GetType(frmreportdesign), "Report Design")>
    <InlineData("Ledger Report", GetType(frmLedgerReport), "Ledger Report")>
    <InlineData("Payment Voucher", GetType(PosSales), "Payment Voucher")>
    <InlineData("Create Agent", GetType(frmAgent), "Create Agent")>
    <InlineData("Agentwise Report", GetType(frmAgentReport), "Agentwise Report")>
    Public Sub MenuItemOpensItsWindow(ByVal caption As String, ByVal window As Type, ByVal title As String)
        StartUp.LoadDetails()
        Using main As New frmMain
            main.Show()
            ' Captions are trimmed before comparing, and Single fails the test when no ribbon
            ' item, or more than one, has the caption.
            Dim item = main.RibbonControl1.Items.Single(Function(i) Trim(i.Caption) = caption)
            Assert.Equal(title, OpenedTitle(Sub() item.PerformClick(), window))
        End Using
    End Sub

    <Fact>
    Public Sub DepositOpensLedgerEntryInJournalMode()
        ClientInformationTests.WithClientForm(Sub(f)
                                                  f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                                                  ' The deposit button is expected to open the same
                                                  ' frmLedgerEntry as the menu, but titled for JOURNAL
                                                  ' instead of PAYMENT.
                                                  Assert.Equal("Ledger Entry - JOURNAL", OpenedTitle(Sub() f.btndeposit.PerformClick(), GetType(frmLedgerEntry)))
                                              End Sub)
    End Sub

    ''' <summary>
    ''' Runs click, which opens a window of that type (modal or not), and gives that window's title;
    ''' the window is closed. Nothing when no such window opened.
    ''' </summary>
    Private Shared Function OpenedTitle(ByVal click As Action, ByVal window As Type) As String
        Dim title As String = Nothing
        Dim closeIt = Sub()
                          ' Is compares the exact type, so a subclass of the window type does not
                          ' match; the newest visible match is taken.
                          Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(o) o.GetType() Is window AndAlso o.Visible)
                          If f IsNot Nothing Then title = f.Text : f.Close()
                      End Sub
        ' The timer only ticks while a message loop runs, which is inside a modal window's loop
        ' during click().
        Using t As New Timer With {.Interval = 50, .Enabled = True}
            AddHandler t.Tick, Sub() closeIt()
            click()
        End Using
        ' This call runs after click() returns, for a window shown without ShowDialog that the
        ' timer never reached.
        closeIt()
        Return title
    End Function
End Class
