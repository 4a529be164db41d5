Imports System.Reflection
Imports WindowsApplication1

' Drives the real forms as a user does, under Mono and Xvfb (see README).
Public Class DraftFormTests

    ' Mono's MessageBox is a modal form in Application.OpenForms; a timer on the same thread
    ' records each one as "caption|text" and closes it.
    Private Shared Function Messages(ByVal action As Action) As List(Of String)
        ' Filled by Tick handlers that run while action() is still blocked inside a modal box's
        ' message loop, so the list is complete once action returns; it stays empty when no box
        ' appears, which tests check with Assert.Empty.
        Dim seen As New List(Of String)
        ' At 50 ms each box is closed within about one tick of opening, so a modal call inside
        ' action() returns quickly instead of waiting for a user.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' ToList takes a copy first, so closing a box inside the loop does not change the
                ' collection being looped over.
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If box.GetType().Name = "MessageBoxForm" Then
                        ' msgbox_text is a non-public field of Mono's MessageBoxForm; if it is
                        ' absent, GetField returns Nothing and GetValue throws.
                        seen.Add(box.Text & "|" & box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                    End If
                Next
            End Sub
        timer.Start()
        action()
        ' Disposing stops the timer, so no stray tick reaches forms opened by a later test.
        timer.Dispose()
        Return seen
    End Function

    Private Shared Function OpenDraft() As frmWELRATRODraft
        Dim draft As New frmWELRATRODraft
        draft.Show()
        ' Pending window messages from showing the form are handled before any test reads its
        ' controls.
        Application.DoEvents()
        Return draft
    End Function

    Private Shared Sub Choose(ByVal draft As frmWELRATRODraft, ByVal position As String)
        ' IndexOf gives -1 for a name not in the list, which leaves no position selected; choosing
        ' the index already selected changes nothing.
        draft.ComboBox1.SelectedIndex = draft.ComboBox1.Items.IndexOf(position)
    End Sub

    Private Shared Sub SelectPlayer(ByVal draft As frmWELRATRODraft, ByVal id As String)
        ' First throws when no row's first column equals id, so a wrong id fails the test at once.
        draft.ListView1.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = id).Selected = True
    End Sub

    Private Shared Function Pick(ByVal draft As frmWELRATRODraft, ByVal id As String) As List(Of String)
        SelectPlayer(draft, id)
        ' The Mock click runs inside Messages, so any error box is recorded and closed instead of
        ' blocking the test.
        Return Messages(AddressOf draft.Mock.PerformClick)
    End Function

    Private Shared Function Cells(ByVal item As ListViewItem) As IEnumerable(Of String)
        ' SubItems(0) is the item's own text, so the cells start with the Player ID column.
        Return item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text)
    End Function

    Private Shared Function Vitals(ByVal draft As frmWELRATRODraft) As String
        ' Order is total spent, money left, average per remaining slot, then players still needed
        ' for QB, RB, WR, TE and K.
        Return String.Join(" ", draft.lblRunningTotalDisplay.Text, draft.lblRemainingBalanceDis.Text, draft.lblAvgDis.Text,
                           draft.lblQB.Text, draft.lblRB.Text, draft.lblWR.Text, draft.lblTE.Text, draft.lblK.Text)
    End Function

    ' Picks a player who must be refused: checks that nothing changed and returns the one message.
    Private Shared Function Refused(ByVal draft As frmWELRATRODraft, ByVal id As String) As String
        ' The snapshot includes the draft's row count, so a refused pick that still added a row
        ' would fail the comparison.
        Dim before = Vitals(draft) & " " & draft.lvMockDraft.Items.Count
        Dim shown = Pick(draft, id)
        Assert.Equal(before, Vitals(draft) & " " & draft.lvMockDraft.Items.Count)
        ' Single fails on no box or on more than one, so a refusal must show exactly one message.
        Return Assert.Single(shown)
    End Function

    Private Shared Function Bio(ByVal draft As frmWELRATRODraft, ByVal position As String, ByVal id As String, ByVal doubleClick As Boolean) As frmPLayerBio
        ' QB is listed from the start, so it needs no Choose.
        If position <> "QB" Then Choose(draft, position)
        SelectPlayer(draft, id)
        If doubleClick Then
            ' OnDoubleClick is protected; invoking it raises DoubleClick the way a real double
            ' click would, covering the second route to the bio besides the Bio button.
            GetType(ListView).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(draft.ListView1, {EventArgs.Empty})
        Else
            draft.Bio.PerformClick()
        End If
        Application.DoEvents()
        ' Single fails if the bio did not open or if another bio is still open.
        Return Application.OpenForms.OfType(Of frmPLayerBio)().Single()
    End Function

    Private Shared Function Stats(ByVal bio As frmPLayerBio) As String
        ' The name line and price come first, then five caption/value pairs; captions differ by
        ' position, so each expected string carries its own.
        Return String.Join("|", bio.lblName.Text, bio.lblPrice.Text, bio.Label2.Text, bio.lblTD.Text,
                           bio.Label3.Text, bio.lblPos1.Text, bio.Label4.Text, bio.lblPos2.Text, bio.Label5.Text, bio.lblPos3.Text,
                           bio.Label6.Text, bio.lblPos4.Text, bio.Label7.Text, bio.lblPos5.Text)
    End Function

    <Fact>
    Public Sub StartFillsTheQuarterbacksAndTheBudget()
        Using draft = OpenDraft()
            Assert.Equal({"Player ID", "Name", "Team", "Price"}, draft.ListView1.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text))
            Assert.Equal(4, draft.ListView1.Items.Count)
            Assert.Equal({"1", "Marcus Thorne", "KC", "19900000"}, Cells(draft.ListView1.Items(0)))
            ' The 14 is the sum of the needs 2+4+4+2+2, so the average spreads the whole 64000000
            ' over every open slot.
            Assert.Equal("0 64000000 " & CStr(64000000 / 14) & " 2 4 4 2 2", Vitals(draft))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAPositionListsItsPlayersOnce()
        Using draft = OpenDraft()
            Choose(draft, "K")
            Choose(draft, "QB")
            ' Switching K, QB, K checks that the list is refilled rather than appended to: still
            ' four columns and three kickers, not six.
            Choose(draft, "K")
            Assert.Equal(4, draft.ListView1.Columns.Count)
            Assert.Equal({"1", "2", "3"}, draft.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            Assert.Equal({"1", "Owen Marsh", "NE", "$950000"}, Cells(draft.ListView1.Items(0)))
        End Using
    End Sub

    <Theory>
    <InlineData("QB", "1", False, "Marcus Thorne - QB, KC|$19,900,000|TD's:|31|Passing Yards:|4105|Completions:|342|Completion Percentage:|65%|Interceptions:|11|Rushing Yards:|212")>
    <InlineData("RB", "1", True, "Terrell Ashby - RB, DAL|$14,500,000|TD's:|14|Rushing Yards:|1487|Rushing Average:|4.77|Rushing Attempts:|312|Receiving Yards:|402|Receptions:|48")>
    <InlineData("WR", "1", False, "Devon Lockett - WR, MIN|$8,800,000|TD's:|12|Receiving Yards:|1420|Receptions:|102|Reception Average:|13.9|Rushing Yards:|45|Rushing Average:|7.5")>
    <InlineData("TE", "2", True, "Wade Pomeroy - TE, CLE|$3,900,000|TD's:|6|Receiving Yards:|745|Receptions:|67|Receiving Avgerage:|11.1|Rushing Yards:|6|Rushing Average:|3")>
    <InlineData("K", "1", False, "Owen Marsh - K, NE|$950,000|Total Points:|137|Field Goals:|31|PAT's:|44|Field Goals 50+:|5|Field Goal Misses:|4|PAT Misses:|1")>
    Public Sub PlayerBioShowsThePositionsStatsAndLogoAndCloses(ByVal position As String, ByVal id As String, ByVal doubleClick As Boolean, ByVal expected As String)
        Using draft = OpenDraft()
            Dim form = Bio(draft, position, id, doubleClick)
            Assert.Equal(expected, Stats(form))
            Assert.NotNull(form.lbltmIcon.Image)
            ' Close must dispose the bio, not just hide it, or the Single lookup in a later Bio
            ' call would find two forms.
            form.btnClose.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub DisplayVitalsShowsTotalsAndNeeds()
        Using draft = OpenDraft()
            ' Button1 shows the vitals in a single box whose lines are separated by tabs and new
            ' lines.
            Dim shown = Messages(AddressOf draft.Button1.PerformClick)
            Assert.Equal("WELRATRO Mock Draft's Vitals|Total Spent: " & vbTab & "0" & vbNewLine & "Money Left: " & vbTab & "64000000" & vbNewLine &
                         "Avg. Per Player: " & vbTab & draft.lblAvgDis.Text & vbNewLine & "RB's Needed: " & vbTab & "4" & vbNewLine &
                         "WR's Needed: " & vbTab & "4" & vbNewLine & "QB's Needed: " & vbTab & "2" & vbNewLine &
                         "TE's Needed: " & vbTab & "2" & vbNewLine & "Kicker's Needed: " & vbTab & "2", Assert.Single(shown))
        End Using
    End Sub

    <Fact>
    Public Sub FileExitClosesTheDraft()
        Dim draft = OpenDraft()
        ' No Using here, because exit must itself close and dispose the form.
        draft.mnuExit.PerformClick()
        Assert.True(draft.IsDisposed)
    End Sub

    <Fact>
    Public Sub FormatSalGroupsSixToEightDigitsAndIgnoresOtherLengths()
        modFormatSal.formatSal(8, "19900000")
        Assert.Equal("$19,900,000", modFormatSal.fCost)
        modFormatSal.formatSal(7, "1234567")
        Assert.Equal("$1,234,567", modFormatSal.fCost)
        modFormatSal.formatSal(6, "950000")
        Assert.Equal("$950,000", modFormatSal.fCost)
        ' A length of 5 is not handled, so fCost keeps the previous call's "$950,000"; this step
        ' depends on the order of calls above.
        modFormatSal.formatSal(5, "12345")
        Assert.Equal("$950,000", modFormatSal.fCost)
    End Sub

    <Fact>
    Public Sub FormatAvgPercShowsQuarterbackPercentAndShortAverages()
        ' The quarterback ratio 0.6512 is shown as a whole percent; other positions' averages keep
        ' one decimal, as 12.345 gives 12.3.
        modFormatSal.formatAvg_Perc("QB", "0.6512")
        Assert.Equal("65%", modFormatSal.fQBPerc)
        modFormatSal.formatAvg_Perc("RB", "12.345")
        Assert.Equal("12.3", modFormatSal.f_WR_RB_TE_Avg)
    End Sub

    <Fact>
    Public Sub AddToMockDraftAddsTheRowAndShowsTheAverageLeft()
        Using draft = OpenDraft()
            Assert.Empty(Pick(draft, "1"))
            Assert.Equal({"1", "Marcus Thorne", "QB", "19900000"}, Cells(draft.lvMockDraft.Items(0)))
            ' 64000000 - 19900000 = 44100000, spread over 13 open slots gives 3392307.69, shown as
            ' $3,392,307, while the QB need drops from 2 to 1.
            Assert.Equal("19900000 44100000 $3,392,307 1 4 4 2 2", Vitals(draft))
        End Using
    End Sub

    <Fact>
    Public Sub ThirdQuarterbackIsRefusedAndChangesNothing()
        Using draft = OpenDraft()
            Pick(draft, "1")
            Pick(draft, "2")
            ' With both QB slots filled, the need count is 0, so a third quarterback is refused
            ' before any total changes.
            Assert.Equal("WELRATRO Error Message|You already have selected your two QB's, please delete one out of the mock draft!", Refused(draft, "3"))
        End Using
    End Sub

    <Fact>
    Public Sub SamePlayerIsDraftedOnceAndAnotherPositionsSameIdIsNot()
        Using draft = OpenDraft()
            Pick(draft, "1")
            Assert.Equal("WELRATRO Error Message|This player is already in your mock draft, please pick another one!", Refused(draft, "1"))
            Choose(draft, "RB")
            ' Player ID 1 under RB is a different player from QB 1, so the duplicate check must
            ' compare more than the id.
            Assert.Empty(Pick(draft, "1"))
            Assert.Equal(2, draft.lvMockDraft.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub PickOverTheBudgetIsRefusedAndChangesNothing()
        Using draft = OpenDraft()
            Pick(draft, "1")
            Pick(draft, "2")
            Choose(draft, "RB")
            Pick(draft, "1")
            ' Two quarterbacks and RB 1 leave too little money for RB 2, so the pick is refused
            ' and the totals are kept.
            Assert.StartsWith("WELRATRO Error Message|This would give you a neagtive balance", Refused(draft, "2"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteAfterSwitchingPositionTakesOffTheSelectedPick()
        Using draft = OpenDraft()
            Pick(draft, "1")
            Choose(draft, "RB")
            Pick(draft, "2")
            ' Selecting the QB row while RB is listed checks that delete acts on the draft's
            ' selected row, not on the position list.
            draft.lvMockDraft.Items(0).Selected = True
            Assert.Empty(Messages(AddressOf draft.DeleteMock.PerformClick))
            Assert.Equal({"2"}, draft.lvMockDraft.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            ' Only RB 2 at 12600000 remains: 64000000 - 12600000 = 51400000 over 13 slots, the QB
            ' need returns to 2 and the RB need stays at 3.
            Assert.Equal("12600000 51400000 " & CStr(51400000 / 13) & " 2 3 4 2 2", Vitals(draft))
        End Using
    End Sub

    <Fact>
    Public Sub DeletingTheOnlyPickRestoresTheFullBudget()
        Using draft = OpenDraft()
            Pick(draft, "1")
            draft.lvMockDraft.Items(0).Selected = True
            Assert.Empty(Messages(AddressOf draft.DeleteMock.PerformClick))
            Assert.Empty(draft.lvMockDraft.Items)
            ' With nothing drafted, every value returns to the start state checked in
            ' StartFillsTheQuarterbacksAndTheBudget.
            Assert.Equal("0 64000000 " & CStr(64000000 / 14) & " 2 4 4 2 2", Vitals(draft))
        End Using
    End Sub

End Class
