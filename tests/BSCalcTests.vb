Imports System.Windows.Forms
Imports Box_Spread_Calculator
Imports Xunit

'Drives the real form as the user would: finds its controls by their designer names and clicks them
Public Class BSCalcTests

#Region "Helpers"
    'Creates the form and shows it, so that BSCalc_Load runs
    Private Function OpenCalc() As BSCalc
        Dim Calc As New BSCalc()
        ' Show is called without Application.Run, so no message loop runs here and events fire
        ' only through direct calls such as PerformClick or by setting properties.
        Calc.Show()
        Return Calc
    End Function

    Private Function Find(ByVal Calc As BSCalc, ByVal Name As String) As Control
        ' Searches nested containers too, since the second argument is True, and takes the first
        ' match; an unknown name gives an empty array, so the indexing throws and the test fails
        ' at the lookup.
        Return Calc.Controls.Find(Name, True)(0)
    End Function

    Private Sub Click(ByVal Calc As BSCalc, ByVal Name As String)
        ' The cast throws if the named control is not a Button; PerformClick raises Click
        ' synchronously, so the form's handler has finished when this returns.
        CType(Find(Calc, Name), Button).PerformClick()
    End Sub

    Private Function Texts(ByVal Calc As BSCalc, ByVal ParamArray Names() As String) As String()
        ' Texts come back in the order of Names, which lets assertions compare whole arrays
        ' position by position.
        Return Names.Select(Function(Name) Find(Calc, Name).Text).ToArray()
    End Function

    Private Function MenuItem(ByVal Calc As BSCalc, ByVal Menu As String, ByVal Item As String) As ToolStripMenuItem
        ' Items are looked up by their Name key; an unknown key returns Nothing, so the failure
        ' shows up in the caller when it clicks the item.
        Return CType(CType(Calc.MainMenuStrip.Items(Menu), ToolStripMenuItem).DropDownItems(Item), ToolStripMenuItem)
    End Function

    'Enters the strikes 50 and 55, proceeds, enters the prices and sets the expiration 30 days out
    Private Sub FillIn(ByVal Calc As BSCalc, ByVal LSCP As String)
        Find(Calc, "LSPEntry").Text = "50"
        Find(Calc, "HSPEntry").Text = "55"
        ' The price boxes are filled only after proceeding, because proceeding resets them to "0"
        ' and would overwrite anything typed earlier.
        Click(Calc, "UpdateButton")
        Find(Calc, "LSCPBox").Text = LSCP
        Find(Calc, "HSCPBox").Text = "2.50"
        Find(Calc, "LSPPBox").Text = "1.80"
        Find(Calc, "HSPPBox").Text = "3.10"
        ' Thirty days out is what makes the expected "30 Days" and the annualizing factor 365/30
        ' in the calculation tests.
        CType(Find(Calc, "ExpDate"), DateTimePicker).Value = Today.AddDays(30)
    End Sub

    'Value at Expiration, Current Price, Days Till Expiration, Reccomendation, Return, Annualized Return
    Private Function Results(ByVal Calc As BSCalc) As String()
        Return Texts(Calc, "Label6", "Label9", "Label11", "Label17", "Label13", "Label15")
    End Function
#End Region

    <Fact>
    Public Sub StartShowsStrikeEntryOnly()
        Using Calc = OpenCalc()
            Assert.Equal("Box Spread Calculator", Calc.Text)
            For Each Name In {"LSPEntry", "HSPEntry", "UpdateButton", "ClearForm", "ExpDate", "CalcButton"}
                Assert.True(Find(Calc, Name).Visible, Name)
            Next
            For Each Name In {"LSCPBox", "HSCPBox", "LSPPBox", "HSPPBox", "LSCPLabel", "HSCPLabel", "LSPPLabel", "HSPPLabel", "Label4", "GroupBox4"}
                Assert.False(Find(Calc, Name).Visible, Name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ProceedShowsPriceEntryForTheStrikes()
        Using Calc = OpenCalc()
            ' The call price box is given a value before proceeding, so the "0" assertion below
            ' shows that proceeding overwrites it.
            Find(Calc, "LSCPBox").Text = "9"
            Find(Calc, "LSPEntry").Text = "50"
            Find(Calc, "HSPEntry").Text = "55"
            Click(Calc, "UpdateButton")
            Assert.Equal({"Price of the $50 call", "Price of the $55 call", "Price of the $50 put", "Price of the $55 put"},
                         Texts(Calc, "LSCPLabel", "HSCPLabel", "LSPPLabel", "HSPPLabel"))
            Assert.Equal({"0", "0", "0", "0"}, Texts(Calc, "LSCPBox", "HSCPBox", "LSPPBox", "HSPPBox"))
            For Each Name In {"LSCPBox", "HSCPBox", "LSPPBox", "HSPPBox", "LSCPLabel", "HSCPLabel", "LSPPLabel", "HSPPLabel", "Label4"}
                Assert.True(Find(Calc, Name).Visible, Name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CalculateRecommendsBuyingTheBox()
        Using Calc = OpenCalc()
            FillIn(Calc, "6.00")
            Click(Calc, "CalcButton")
            Assert.True(Find(Calc, "GroupBox4").Visible)
            ' The expected figures agree with width 55-50 = 5, cost 6.00-2.50+3.10-1.80 = 4.80
            ' below 5 (so buy), return 0.20/4.80 shown as 4.17%, and 4.17*365/30 = 50.735,
            ' annualized from the rounded return.
            Assert.Equal({"$5", "$4.8", "30 Days", "Buy the Box.", "4.17%", "50.735%"}, Results(Calc))
        End Using
    End Sub

    <Fact>
    Public Sub CalculateSellExactMatchAndEmptyBox()
        Using Calc = OpenCalc()
            'Prices still reading "Enter Strikes First", a strike that is not a number or an empty box change nothing
            Find(Calc, "LSPEntry").Text = "50"
            Find(Calc, "HSPEntry").Text = "55"
            ' Taken before any calculation, so the final comparison proves none of the three
            ' rejected clicks wrote a result.
            Dim Before = Results(Calc)
            Click(Calc, "CalcButton")
            FillIn(Calc, "6.00")
            ' FillIn has just proceeded with valid prices; only the strike is now made
            ' non-numeric.
            Find(Calc, "HSPEntry").Text = "55a"
            Click(Calc, "CalcButton")
            FillIn(Calc, "")
            Click(Calc, "CalcButton")
            Assert.False(Find(Calc, "GroupBox4").Visible)
            Assert.Equal(Before, Results(Calc))

            FillIn(Calc, "7.00")
            Click(Calc, "CalcButton")
            ' Cost 7.00-2.50+3.10-1.80 = 5.80 is above the width 5, so sell; 0.80/5.80 shows as
            ' 13.79%, and 13.79*365/30 = 167.778333...
            Assert.Equal({"$5", "$5.8", "30 Days", "Sell the box.", "13.79%", "167.778333333333%"}, Results(Calc))

            FillIn(Calc, "6.20")
            Click(Calc, "CalcButton")
            ' Cost 6.20-2.50+3.10-1.80 = 5.00 equals the width exactly, and both return labels are
            ' expected to be empty.
            Assert.Equal({"$5", "$5", "30 Days", "No Box available.", "", ""}, Results(Calc))
        End Using
    End Sub

    <Fact>
    Public Sub PastExpirationDateIsSetBackToToday()
        Using Calc = OpenCalc()
            Dim ExpDate = CType(Find(Calc, "ExpDate"), DateTimePicker)
            For Each DaysBack In {1, 3}
                ' Now keeps the time of day while Today is midnight, so equality requires the date
                ' and the time to be reset.
                ExpDate.Value = Now.AddDays(-DaysBack)
                Assert.Equal(Today, ExpDate.Value)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClearFormResetsTheForm()
        Using Calc = OpenCalc()
            FillIn(Calc, "6.00")
            Click(Calc, "CalcButton")
            Click(Calc, "ClearForm")
            ' Concat yields a sequence; Assert.Equal compares element by element, covering both
            ' strike entries and all six result labels.
            Assert.Equal({"", "", "", "", "", "", "", ""}, Texts(Calc, "LSPEntry", "HSPEntry").Concat(Results(Calc)))
            For Each Name In {"LSCPLabel", "HSCPLabel", "LSPPLabel", "HSPPLabel"}
                Assert.False(Find(Calc, Name).Visible, Name)
            Next
            Assert.Equal(Enumerable.Repeat("Enter Strikes First", 4), Texts(Calc, "LSCPBox", "HSCPBox", "LSPPBox", "HSPPBox"))
            Assert.Equal(Today, CType(Find(Calc, "ExpDate"), DateTimePicker).Value)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' Not wrapped in Using, since the Exit item is expected to dispose the form itself.
        Dim Calc = OpenCalc()
        MenuItem(Calc, "FileToolStripMenuItem", "ExitToolStripMenuItem").PerformClick()
        Assert.True(Calc.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAuthor()
        Using Calc = OpenCalc()
            'MsgBox is modal: the timer fires inside its loop, reads the message and closes the box
            Dim Message As String = Nothing
            ' A Windows Forms timer ticks on the UI thread, so it runs inside the message box's
            ' modal loop; stopping first keeps it to one tick.
            Dim Ticker As New Timer With {.Interval = 100}
            AddHandler Ticker.Tick, Sub()
                                        Ticker.Stop()
                                        ' ToList snapshots OpenForms, because closing a form while
                                        ' enumerating the live collection would change it.
                                        For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If Box IsNot Calc Then
                                                'Mono's message box keeps its text in this field
                                                Message = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Box)
                                                Box.Close()
                                            End If
                                        Next
                                    End Sub
            Ticker.Start()
            ' PerformClick blocks until the tick closes the message box, so Message is set before
            ' the assertion.
            MenuItem(Calc, "HelpToolStripMenuItem", "AboutToolStripMenuItem").PerformClick()
            Assert.Equal("Written By Jane Doe of tradertools.example", Message)
        End Using
    End Sub

    <Fact>
    Public Sub LinkIsMarkedVisitedAndHandedToTheSystem()
        Using Calc = OpenCalc()
            Dim Link = CType(Find(Calc, "LinkLabel1"), LinkLabel)
            'Mono 6.8 finds xdg-open but reports failure, so Process.Start throws here
            Dim Thrown = Assert.Throws(Of Reflection.TargetInvocationException)(
                Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Link, {New LinkLabelLinkClickedEventArgs(Link.Links(0))}))
            ' OnLinkClicked is protected and is invoked by reflection, which wraps the thrown
            ' exception in TargetInvocationException; the inner one is what process start raised.
            Assert.IsType(Of System.ComponentModel.Win32Exception)(Thrown.InnerException)
            ' Still true after the throw, so the link is marked visited before the system is asked
            ' to open it.
            Assert.True(Link.LinkVisited)
        End Using
    End Sub
End Class
