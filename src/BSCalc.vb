Imports System.Math

Public Class BSCalc

#Region "Program Description"
    'Box Spread Calculator
    'Calculates the Longer and Shorter Boxes
    'Calculates the Value at Expiration and the Current Value
    'Tells the user what to do (Sell or Buy)
    'Tells the user the profit ratio of doing so over the period until expiration
    'And annualized ration assuming that the trade was completed at the current time
#End Region

#Region "Global Varaibles"
    'Global Varaibles
    Dim LSP As Double = 0      'Lower Strike Price
    Dim LongBox As Double = 0
    Dim ShortBox As Double = 0
    Dim CurrentValue As Double = 0
    Dim HSP As Double = 0       'Higher Strike Price
    Dim AR As Double = 0        'Annualized Return
    Dim R As Double             'Return as a percentage
    Dim LSCP As Double = 0      'Lower Strike Call Price
    Dim LSPP As Double = 0      'Lower Strike Put Price
    Dim HSCP As Double = 0      'Higher Strike Call Price
    Dim HSPP As Double = 0      'Higher Strik Put Price
    Dim DaysTillExp As Integer = 0
    Dim ValueAtEx As Double = 0
    Dim ErrorDate As Integer
    Dim PR As Double            'Profit Ratio
#End Region

#Region "Modules"

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Written By Jane Doe of tradertools.example")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    'This module proceeds the user to the selection of the Call and Put Prices
    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateButton.Click


        Label4.Visible = True
        LSCPBox.Visible = True
        HSCPBox.Visible = True
        LSPPBox.Visible = True
        HSPPBox.Visible = True

        ' The prices are reset with the strikes so that prices for earlier strikes are not reused.
        LSCPBox.Text = 0
        HSCPBox.Text = 0
        LSPPBox.Text = 0
        HSPPBox.Text = 0

        LSCPLabel.Visible = True
        HSCPLabel.Visible = True
        LSPPLabel.Visible = True
        HSPPLabel.Visible = True

        LSCPLabel.Text = "Price of the $" & LSPEntry.Text & " call"
        HSCPLabel.Text = "Price of the $" & HSPEntry.Text & " call"
        LSPPLabel.Text = "Price of the $" & LSPEntry.Text & " put"
        HSPPLabel.Text = "Price of the $" & HSPEntry.Text & " put"

        LSCP = 0
        HSCP = 0
        LSPP = 0
        HSPP = 0

    End Sub

    'This module is used on the clear button which resets the form
    Private Sub ClearForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearForm.Click


        Label6.Text = ""
        Label17.Text = ""
        Label9.Text = ""
        Label11.Text = ""
        Label13.Text = ""
        Label15.Text = ""
        LSPEntry.Text = ""
        HSPEntry.Text = ""

        LSCPLabel.Visible = False
        HSCPLabel.Visible = False
        LSPPLabel.Visible = False
        HSPPLabel.Visible = False

        LSCPBox.Text = "Enter Strikes First"
        HSCPBox.Text = "Enter Strikes First"
        LSPPBox.Text = "Enter Strikes First"
        HSPPBox.Text = "Enter Strikes First"

        ExpDate.Value = Today

    End Sub

    Private Sub CalcButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcButton.Click

        'This module does the calculations

        'Ensures that all boxes are properly filled in
        If Not IsNumeric(LSPEntry.Text) Then
            Exit Sub
        End If
        If Not IsNumeric(HSPEntry.Text) Then
            Exit Sub
        End If
        If Not IsNumeric(HSCPBox.Text) Then
            Exit Sub
        End If
        If Not IsNumeric(HSPPBox.Text) Then
            Exit Sub
        End If
        If Not IsNumeric(LSCPBox.Text) Then
            Exit Sub
        End If
        If Not IsNumeric(LSPPBox.Text) Then
            Exit Sub
        End If


        GroupBox4.Visible = True                           'Makes the output visible
        ' The checks above let only numbers reach the implicit conversion to Double.
        LSP = LSPEntry.Text                                'Sets the lower strike price
        HSP = HSPEntry.Text                                'Sets the higher strike price

        Label6.Text = "$" & HSP - LSP

        LSCP = LSCPBox.Text
        HSCP = HSCPBox.Text
        LSPP = LSPPBox.Text
        HSPP = HSPPBox.Text


        'Calculate Expiration Value of the Box
        ValueAtEx = HSP - LSP                                'ValueAtEx is the value of the box at expiration
        ' Long call spread plus long put spread. For example, 6.00 - 2.50 + (3.10 - 1.80) = 4.80.
        ' ShortBox is always its negative.
        LongBox = LSCP - HSCP + (HSPP - LSPP)                'LongBox is the price of the Longer Box
        ShortBox = HSCP - LSCP + (LSPP - HSPP)               'ShortBox is the price of the Shorter Box

        'Display what the boxes value is at expiration and its cost now
        Label6.Text = "$" & ValueAtEx
        Label9.Text = "$" & LongBox

        'Calculate Days Till Expiration
        DaysTillExp = DateDiff(DateInterval.Day, Today, ExpDate.Value)   'DaysTillExp is the amount of days that the Box has to expiration
        Label11.Text = DaysTillExp & " Days"                             'Display the amount of later 

        'Calculate the Return on the Box
        'Recommended Trade
        'Long the Box
        If ValueAtEx - LongBox > 0 Then
            Label17.Text = "Buy the Box."
            ' Return is profit over cost. With strikes 50 and 55 and a box cost of 4.80, PR = 0.20
            ' / 4.80 = 0.041667, shown as 4.17%. Both values are Double, so a zero LongBox gives
            ' Infinity or NaN rather than an error.
            PR = ((ValueAtEx - LongBox) / LongBox)
            Label13.Text = Math.Round(PR, 4) * 100 & "%"
            ' Simple annualizing of the rounded ratio: 0.0417 / 30 days * 365 * 100 = 50.74%.
            ' DaysTillExp can be 0 when expiration is today, which gives Infinity or NaN here.
            Label15.Text = (Math.Round(PR, 4) / DaysTillExp * (365) * 100) & "%"
        Else
            Label17.Text = "Sell the box."                              'Sell the Box
            ' Selling collects LongBox now and pays ValueAtEx at expiration, so the sign is
            ' flipped to show that profit as a positive return.
            PR = -((ValueAtEx - LongBox) / LongBox)
            Label13.Text = Math.Round(PR, 4) * 100 & "%"
            Label15.Text = (Math.Round(PR, 4) / DaysTillExp * (365) * 100) & "%"

        End If
        ' This must stay after the If/Else, because an exact match first falls into the sell
        ' branch and is overwritten here.
        If ValueAtEx - LongBox = 0 Then
            Label17.Text = "No Box available."
            Label13.Text = ""
            Label15.Text = ""
        End If

    End Sub

    Private Sub ExpDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpDate.ValueChanged

        ErrorDate = DateDiff(DateInterval.Day, Today, ExpDate.Value.Date)     'Checks to see if selected date < today
        If ErrorDate < 0 Then                                            'If selected date < today then set selected date to today
            ' Setting Value raises ValueChanged again, but the difference is then 0, so it stops.
            ExpDate.Value = Today
        End If


    End Sub

    'Initilization of the program
    Private Sub BSCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Price inputs stay hidden until Proceed, and results stay hidden until Calculate.
        GroupBox4.Visible = False
        Label4.Visible = False
        LSCPLabel.Visible = False
        LSCPBox.Visible = False
        HSCPLabel.Visible = False
        HSCPBox.Visible = False
        LSPPLabel.Visible = False
        LSPPBox.Visible = False
        HSPPLabel.Visible = False
        HSPPBox.Visible = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.tradertools.example")
    End Sub
#End Region
End Class
