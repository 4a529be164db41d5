' Runs a fantasy football mock draft in which a 14-player roster must be filled from a 64000000
' budget. Form load and getPlayers read one table per position from the Access file into the
' shared DataSet ds, which keeps each table once loaded, and list the chosen position's players in
' ListView1. Mock_Click copies the selected player into lvMockDraft, takes the price off Balance
' and calls subpos to count down the position labels. DeleteMock_Click reverses this through
' addpos. The position labels, Balance, Total, remplayers and the shared posError flag hold the
' draft state, and posError must be read straight after each subpos or addpos call.
Imports System.Data.OleDb
Public Class frmWELRATRODraft

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Entry point: runs the message loop with this form as the main window, on the single-threaded
    ''' apartment that WinForms needs.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New frmWELRATRODraft)
    End Sub

    ''' <summary>
    ''' Position whose table fills ListView1; Bio, double-click and Mock look up the selected ID in
    ''' ds.Tables(pos), so it must match what the list shows.
    ''' </summary>
    Public pos As String
    ''' <summary>
    ''' Price of the player being drafted, kept so the rejection branches in Mock_Click can add it
    ''' back to Balance and take it off Total.
    ''' </summary>
    Public price As Double
    Public Balance As Double
    Public Avg As Double
    Public Total As Double
    Public image1 As Image
    ''' <summary>
    ''' Result of the last subpos or addpos call: True when that position's count could not change.
    ''' </summary>
    Public posError As Boolean
    ''' <summary>
    ''' Open roster slots: 14 minus lvMockDraft's count after each draft, plus one for each player
    ''' deleted since.
    ''' </summary>
    Public remplayers As Int32
    ''' <summary>
    ''' Holds the position tables, each named after its position, filled once and reused by
    ''' getPlayers.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pos = "QB"
        ' Starting budget; DeleteMock_Click also refuses any delete that would push the balance
        ' above this value.
        Balance = 64000000
        ' This is 64000000 / 14, the even share per roster slot before any pick.
        Avg = 4571428.5714285715893554688
        Total = 0
        'Here is the stuff
        lblAvgDis.Text = CStr(Avg)
        lblRemainingBalanceDis.Text = CStr(Balance)
        lblRunningTotalDisplay.Text = "0"
        'end here
        'Ok this section fills the players need for qb, wr, te....
        lblQB.Text = "2"
        lblWR.Text = "4"
        lblRB.Text = "4"
        lblTE.Text = "2"
        lblK.Text = "2"
        'for all declaring and filling a listview
        Dim mySqlConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\db\dbff.mdb"
        Dim myAdapter As OleDb.OleDbDataAdapter
        Dim dTbl As DataTable
        Dim dRow As DataRow
        Dim item1 As ListViewItem
        Dim mySqlConnection As OleDbConnection = New OleDbConnection
        mySqlConnection.ConnectionString = mySqlConnectionString

        myAdapter = New OleDb.OleDbDataAdapter("Select * from QB", mySqlConnection)
        ' Fill opens and closes the connection itself and names the table "QB", so a later
        ' getPlayers("QB") finds it already loaded.
        myAdapter.Fill(ds, "QB")
        dTbl = ds.Tables("QB")

        ListView1.View = View.Details
        ' The ID text builds the row filter for Bio and Mock, so it is not editable.
        ListView1.LabelEdit = False
        ListView1.AllowColumnReorder = True
        ListView1.CheckBoxes = True
        ListView1.FullRowSelect = True
        ListView1.GridLines = True
        ' A width of -2 sizes each column to fit its header text.
        ListView1.Columns.Add("Player ID", -2, HorizontalAlignment.Left)
        ListView1.Columns.Add("Name", -2, HorizontalAlignment.Left)
        ListView1.Columns.Add("Team", -2, HorizontalAlignment.Left)
        ListView1.Columns.Add("Price", -2, HorizontalAlignment.Left)

        '**********Draft Set up***************
        ' The ID text builds the row filter for Delete, so it is not editable.
        lvMockDraft.LabelEdit = False
        lvMockDraft.AllowColumnReorder = True
        lvMockDraft.GridLines = True
        lvMockDraft.View = View.Details
        lvMockDraft.FullRowSelect = True

        lvMockDraft.Columns.Add("Player ID", -2, HorizontalAlignment.Left)
        lvMockDraft.Columns.Add("Name", -2, HorizontalAlignment.Left)
        lvMockDraft.Columns.Add("Position", -2, HorizontalAlignment.Left)
        lvMockDraft.Columns.Add("Price", -2, HorizontalAlignment.Left)
        ' This first fill shows Price as stored, without the dollar sign that getPlayers adds.
        ListView1.BeginUpdate()
        For Each dRow In dTbl.Rows
            item1 = ListView1.Items.Add(dRow.Item("ID"))
            item1.SubItems.Add(dRow.Item("Name"))
            item1.SubItems.Add(dRow.Item("Team"))
            item1.SubItems.Add(dRow.Item("Price"))
        Next
        ListView1.EndUpdate()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' The combo text is the position name, which is also the table name in ds and in the
        ' database.
        getPlayers(ComboBox1.Text)
    End Sub
    ''' <summary>
    ''' Refills ListView1 with one position's players, loading that position's table into ds the
    ''' first time it is asked for.
    ''' </summary>
    Private Sub getPlayers(ByVal position As String)

        pos = position
        ListView1.Items.Clear()
        Dim dRow As DataRow
        Dim price As String
        Dim item1 As ListViewItem
        Dim dtblName As String

        ' ds.Tables(pos) returns Nothing for a table not yet loaded, so reading TableName throws
        ' and the Catch loads it; an already loaded table skips the database.
        Try
            dtblName = ds.Tables(pos).TableName
        Catch ex As Exception
            ' Only the five known position names reach the SELECT text, since pos is joined into
            ' the SQL; any other text leaves the list cleared and empty.
            If Array.IndexOf(New String() {"K", "QB", "RB", "TE", "WR"}, pos) < 0 Then
                Exit Sub
            End If
            Dim mySqlConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\db\dbff.mdb"
            Dim myAdapter As OleDb.OleDbDataAdapter
            Dim mySqlConnection As OleDbConnection = New OleDbConnection
            mySqlConnection.ConnectionString = mySqlConnectionString
            myAdapter = New OleDb.OleDbDataAdapter("Select * from " & pos, mySqlConnection)
            ds.Tables.Add(pos)
            myAdapter.Fill(ds, pos)

        End Try
        ListView1.View = View.Details
        ListView1.LabelEdit = False
        ListView1.AllowColumnReorder = True
        ListView1.FullRowSelect = True
        ListView1.GridLines = True
        ' Columns are cleared before being added again, so repeated calls don't stack duplicate
        ' headers.
        ListView1.Columns.Clear()
        ListView1.Columns.Add("Player ID", -2, HorizontalAlignment.Left)
        ListView1.Columns.Add("Name", -2, HorizontalAlignment.Left)
        ListView1.Columns.Add("Team", -2, HorizontalAlignment.Left)
        ListView1.Columns.Add("Price", -2, HorizontalAlignment.Left)

        ListView1.BeginUpdate()
        For Each dRow In ds.Tables(pos).Rows
            ' CDec then CStr gives plain digits, so a price of 1250000 is shown as $1250000.
            price = CStr(CDec(dRow.Item("Price")))
            'only needed if I want a $ in the string
            price = "$" + price
            item1 = ListView1.Items.Add(dRow.Item("ID"))

            item1.SubItems.Add(dRow.Item("Name"))
            item1.SubItems.Add(dRow.Item("Team"))
            item1.SubItems.Add(price)
        Next
        ListView1.EndUpdate()
    End Sub
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged

        ' Both combo events call getPlayers, so a single pick can run it twice; the second run
        ' finds the table already in ds.
        getPlayers(ComboBox1.Text)
    End Sub
    ''' <summary>
    ''' Opens frmPLayerBio for the selected player, passing its fields joined by colons; which
    ''' fields are sent, and in what order, depends on pos, and K sends nine fields where the others
    ''' send ten.
    ''' </summary>
    Private Sub Bio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bio.Click
        Dim strPLayerInfo As String
        If ListView1.SelectedItems.Count > 0 Then
            ' The ID text of the selected row filters the current position's table, and only the
            ' first match is used.
            Dim pRow() As DataRow = ds.Tables(pos).Select("ID=" & ListView1.SelectedItems.Item(0).Text)

            If pos = "QB" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("Completions") & ":" & pRow(0).Item("Interceptions") & ":" & pRow(0).Item("CompletionPerc") & ":" & pRow(0).Item("PYards") & ":" & pRow(0).Item("TD") & ":" & pRow(0).Item("RYards")

            ElseIf pos = "RB" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("RushAttempts") & ":" & pRow(0).Item("RYards") & ":" & pRow(0).Item("RAvg") & ":" & pRow(0).Item("RecYards") & ":" & pRow(0).Item("TD") & ":" & pRow(0).Item("Receptions")
            ElseIf pos = "WR" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("Receptions") & ":" & pRow(0).Item("RecYards") & ":" & pRow(0).Item("RYards") & ":" & pRow(0).Item("RecAvg") & ":" & pRow(0).Item("TD") & ":" & pRow(0).Item("RAvg")
            ElseIf pos = "TE" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("Receptions") & ":" & pRow(0).Item("RecYards") & ":" & pRow(0).Item("RYards") & ":" & pRow(0).Item("RecAvg") & ":" & pRow(0).Item("TD") & ":" & pRow(0).Item("RAvg")
            ElseIf pos = "K" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("FG") & ":" & pRow(0).Item("PAT") & ":" & pRow(0).Item("FG50") & ":" & pRow(0).Item("FGMisses") & ":" & pRow(0).Item("PATMisses")
            End If
            Dim frmNew As frmPLayerBio
            frmNew = New frmPLayerBio(strPLayerInfo)
            frmNew.Show()
        End If
    End Sub

    ''' <summary>
    ''' Drafts the selected player: rejects a duplicate, applies the price, rejects an overdrawn
    ''' budget or a full position, then adds the row and refreshes the average, balance and total
    ''' labels.
    ''' </summary>
    Private Sub Mock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mock.Click
        Dim item As ListViewItem
        If ListView1.SelectedItems.Count > 0 Then
            ' A player already on the mock draft, same ID and position, is not drafted again.
            For Each item In lvMockDraft.Items
                If item.Text = ListView1.SelectedItems.Item(0).Text And item.SubItems(2).Text = pos Then
                    MsgBox("This player is already in your mock draft, please pick another one!", MsgBoxStyle.Critical, "WELRATRO Error Message")
                    Exit Sub
                End If
            Next
            ' The row comes from ds.Tables(pos), so the price charged is the stored value, not the
            ' "$" text shown in the list.
            Dim pRow() As DataRow = ds.Tables(pos).Select("ID=" & ListView1.SelectedItems.Item(0).Text)
            price = CDbl(pRow(0).Item("Price"))
            ' The price is applied before checking, and each rejection below takes it back off so
            ' Balance and Total stay matched to the draft list.
            Total = Total + price
            Balance = Balance - price
            If Balance < 0 Then
                MsgBox("This would give you a neagtive balance of reminig dollars, please delete a player form your mock draft", MsgBoxStyle.Critical, "WELRATRO Error Message")
                Balance = Balance + price
                Total = Total - price
                Exit Sub
            End If
            ' subpos takes the slot and reports the outcome only through posError.
            subpos(pos)
            ' This branch runs only when subpos left posError False, meaning the position still had
            ' an open slot.
            If Not posError Then

                ' Columns follow the lvMockDraft headers set up at load; column 2 holds Position,
                ' which the duplicate check and DeleteMock_Click read back.
                item = lvMockDraft.Items.Add(pRow(0).Item("ID"))
                item.SubItems.Add(pRow(0).Item("Name"))
                item.SubItems.Add(pRow(0).Item("Position"))


                item.SubItems.Add(pRow(0).Item("Price"))

                Dim decLoc As Integer
                ' 14 is the full roster (2 QB + 4 RB + 4 WR + 2 TE + 2 K), so this counts the open
                ' slots after the player just added. With no slot left, the average is 0.
                remplayers = 14 - lvMockDraft.Items.Count
                ' For example, with a balance of 59000000 and 13 open slots, the average is
                ' 59000000 / 13.
                If remplayers > 0 Then Avg = Balance / remplayers Else Avg = 0
                ' The average is cut to whole dollars by string work: 4538461.538... has its point
                ' at decLoc 8, the point is removed and the first 7 digits kept, leaving 4538461,
                ' whose digit count 7 goes to formatSal with the text.
                decLoc = InStr(1, CStr(Avg), ".", CompareMethod.Text)
                If decLoc > 0 Then
                    Avg = CDbl(Replace(CStr(Avg), ".", ""))
                    Avg = CDbl(Mid(CStr(Avg), 1, decLoc - 1))
                    Avg = CDbl(Replace(CStr(Avg), ".", ""))
                    decLoc = Len(CStr(Avg))
                    formatSal(decLoc, CStr(Avg))
                Else
                    ' A whole-number average, including 0 for a full roster, is shown unchanged.
                    fCost = CStr(Avg)
                End If


                lblAvgDis.Text = fCost
                lblRemainingBalanceDis.Text = CStr(Balance)
                lblRunningTotalDisplay.Text = CStr(Total)
            Else
                ' The position had no open slot, so the tentative price change is undone and
                ' nothing is added.
                Balance = Balance + price
                Total = Total - price
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes one off the needed count for pos, or warns and sets posError when that count is
    ''' already 0. For text other than the five positions nothing changes, posError included, so the
    ''' caller sees the flag left by the previous call.
    ''' </summary>
    Private Sub subpos(ByVal pos As String)
        If pos = "QB" And CDbl(lblQB.Text) <> 0 Then

            lblQB.Text = CStr(CDbl(lblQB.Text) - 1)
            posError = False

        ElseIf pos = "QB" And CDbl(lblQB.Text) = 0 Then

            MsgBox("You already have selected your two QB's, please delete one out of the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
            Exit Sub

        ElseIf pos = "RB" And CDbl(lblRB.Text) <> 0 Then

            lblRB.Text = CStr(CDbl(lblRB.Text) - 1)
            posError = False

        ElseIf pos = "RB" And CDbl(lblRB.Text) = 0 Then

            MsgBox("You already have selected your four RB's, please delete one out of the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
            Exit Sub

        ElseIf pos = "WR" And CDbl(lblWR.Text) <> 0 Then

            lblWR.Text = CStr(CDbl(lblWR.Text) - 1)
            posError = False

        ElseIf pos = "WR" And CDbl(lblWR.Text) = 0 Then

            MsgBox("You already have selected your four WR's, please delete one out of the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
            Exit Sub

        ElseIf pos = "TE" And CDbl(lblTE.Text) <> 0 Then

            lblTE.Text = CStr(CDbl(lblTE.Text) - 1)
            posError = False

        ElseIf pos = "TE" And CDbl(lblTE.Text) = 0 Then

            MsgBox("You already have selected your two TE's, please delete one out of the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
            Exit Sub

        ElseIf pos = "K" And CDbl(lblK.Text) <> 0 Then

            lblK.Text = CStr(CDbl(lblK.Text) - 1)
            posError = False
        ElseIf pos = "K" And CDbl(lblK.Text) = 0 Then

            MsgBox("You already have selected your two Kickers, please delete one out of the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of subpos: adds one back to the needed count while it is below its starting
    ''' value (2 for QB, TE and K, 4 for RB and WR), and warns and sets posError when it is already
    ''' full, meaning no player of that position is drafted.
    ''' </summary>
    Private Sub addpos(ByVal pos As String)
        If pos = "QB" And CDbl(lblQB.Text) <> 2 Then

            lblQB.Text = CStr(CDbl(lblQB.Text) + 1)
            posError = False

        ElseIf pos = "QB" And CDbl(lblQB.Text) = 2 Then

            MsgBox("You have not selected any QB's, please add one to the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
            Exit Sub

        ElseIf pos = "RB" And CDbl(lblRB.Text) <> 4 Then

            lblRB.Text = CStr(CDbl(lblRB.Text) + 1)
            posError = False

        ElseIf pos = "RB" And CDbl(lblRB.Text) = 4 Then

            MsgBox("You have not selected any RB's, please add one to the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
            Exit Sub

        ElseIf pos = "WR" And CDbl(lblWR.Text) <> 4 Then

            lblWR.Text = CStr(CDbl(lblWR.Text) + 1)
            posError = False

        ElseIf pos = "WR" And CDbl(lblWR.Text) = 4 Then

            MsgBox("You have not selected any WR's, please add one to the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
            Exit Sub

        ElseIf pos = "TE" And CDbl(lblTE.Text) <> 2 Then

            lblTE.Text = CStr(CDbl(lblTE.Text) + 1)
            posError = False

        ElseIf pos = "TE" And CDbl(lblTE.Text) = 2 Then

            MsgBox("You have not selected any TE's, please add one to the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
            Exit Sub

        ElseIf pos = "K" And CDbl(lblK.Text) <> 2 Then

            lblK.Text = CStr(CDbl(lblK.Text) + 1)
            posError = False
        ElseIf pos = "K" And CDbl(lblK.Text) = 2 Then

            MsgBox("You have not selected any Kickers, please add one to the mock draft!", MsgBoxStyle.Critical, "WELRATRO Error Message")
            posError = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected player from the mock draft, returning the position slot and the price,
    ''' unless that would lift the balance over the budget.
    ''' </summary>
    Private Sub DeleteMock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMock.Click
        If lvMockDraft.SelectedItems.Count > 0 Then
            ' The row lookup and addpos both use the selected row's own Position column.
            Dim oldPos As String = lvMockDraft.SelectedItems.Item(0).SubItems(2).Text
            ' The table for oldPos is already in ds, because drafting the player needed it.
            Dim pRow() As DataRow = ds.Tables(oldPos).Select("ID=" & lvMockDraft.SelectedItems.Item(0).Text)
            addpos(oldPos)

            If Not posError Then
                Dim PriceDelete As Double = pRow(0).Item("Price")
                ' Balance is raised before the cap test so the test sees the result; Total and the
                ' list change only when it passes.
                Balance = Balance + PriceDelete
                ' 64000000 is the starting budget, so a balance above it would exceed the
                ' salary cap.
                If Balance <= 64000000 Then
                    Total = Total - PriceDelete
                    lvMockDraft.SelectedItems.Item(0).Remove()

                    ' Mock_Click left remplayers at 14 minus the draft count, so adding one keeps
                    ' that true after the removal; unlike Mock_Click, this average is shown
                    ' without cutting it to whole dollars.
                    remplayers = remplayers + 1
                    Avg = Balance / remplayers

                    lblAvgDis.Text = CStr(Avg)
                    lblRemainingBalanceDis.Text = CStr(Balance)
                    lblRunningTotalDisplay.Text = CStr(Total)


                Else
                    MsgBox("This would make your salary cap equal to more than allowed", MsgBoxStyle.Critical, "WELRATRO Error Message")
                    ' The refused delete puts the balance and the position count back.
                    Balance = Balance - PriceDelete
                    ' subpos takes back the slot that addpos returned above, and Total was never
                    ' changed on this path.
                    subpos(oldPos)
                End If
            Else
                Exit Sub

            End If

        Else

        End If
    End Sub

    ''' <summary>
    ''' Summarises the draft from the label texts, so it shows whatever the last draft or delete
    ''' wrote there.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Total Spent: " & vbTab & lblRunningTotalDisplay.Text & vbNewLine & _
               "Money Left: " & vbTab & lblRemainingBalanceDis.Text & vbNewLine & _
               "Avg. Per Player: " & vbTab & lblAvgDis.Text & vbNewLine & _
               "RB's Needed: " & vbTab & lblRB.Text & vbNewLine & _
               "WR's Needed: " & vbTab & lblWR.Text & vbNewLine & _
               "QB's Needed: " & vbTab & lblQB.Text & vbNewLine & _
               "TE's Needed: " & vbTab & lblTE.Text & vbNewLine & _
               "Kicker's Needed: " & vbTab & lblK.Text, MsgBoxStyle.Information, _
               "WELRATRO Mock Draft's Vitals")
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Does the same as Bio_Click, started by double-clicking a row instead of the Bio button.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Dim strPLayerInfo As String
        If ListView1.SelectedItems.Count > 0 Then
            Dim pRow() As DataRow = ds.Tables(pos).Select("ID=" & ListView1.SelectedItems.Item(0).Text)

            If pos = "QB" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("Completions") & ":" & pRow(0).Item("Interceptions") & ":" & pRow(0).Item("CompletionPerc") & ":" & pRow(0).Item("PYards") & ":" & pRow(0).Item("TD") & ":" & pRow(0).Item("RYards")

            ElseIf pos = "RB" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("RushAttempts") & ":" & pRow(0).Item("RYards") & ":" & pRow(0).Item("RAvg") & ":" & pRow(0).Item("RecYards") & ":" & pRow(0).Item("TD") & ":" & pRow(0).Item("Receptions")
            ElseIf pos = "WR" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("Receptions") & ":" & pRow(0).Item("RecYards") & ":" & pRow(0).Item("RYards") & ":" & pRow(0).Item("RecAvg") & ":" & pRow(0).Item("TD") & ":" & pRow(0).Item("RAvg")
            ElseIf pos = "TE" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("Receptions") & ":" & pRow(0).Item("RecYards") & ":" & pRow(0).Item("RYards") & ":" & pRow(0).Item("RecAvg") & ":" & pRow(0).Item("TD") & ":" & pRow(0).Item("RAvg")
            ElseIf pos = "K" Then
                strPLayerInfo = pRow(0).Item("Name") & ":" & pRow(0).Item("Price") & ":" & pRow(0).Item("Position") & ":" & pRow(0).Item("Team") & ":" & pRow(0).Item("FG") & ":" & pRow(0).Item("PAT") & ":" & pRow(0).Item("FG50") & ":" & pRow(0).Item("FGMisses") & ":" & pRow(0).Item("PATMisses")
            End If
            Dim frmNew As frmPLayerBio
            frmNew = New frmPLayerBio(strPLayerInfo)
            frmNew.Show()
        End If
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
