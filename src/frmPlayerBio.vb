''' <summary>
''' Shows one player's details from a single colon-separated record passed to the constructor. The
''' constructor stores the record, and the Load handler splits it. Field 2 is the position code; it
''' decides which fields fill the five generic stat labels and what captions Label3 to Label7 get.
''' Salary and one average or percentage go through modFormatSal, and the form reads
''' modFormatSal.fCost, fQBPerc or f_WR_RB_TE_Avg right after those calls, so the calls must come
''' before the labels are set. Last, modLogo gives a logo path for the team field, and the name
''' label joins name, position and team.
''' </summary>
Public Class frmPLayerBio

    ''' <summary>
    ''' Holds the raw record until Load runs. Index 0 is the name, 1 the salary, 2 the position and
    ''' 3 the team; indexes 4 onward hold position-specific stats.
    ''' </summary>
    Public bioArg As String

    Public Sub New(ByVal playerInfo As String)
        MyBase.New()

        ' The record is only stored here and only read in Load, so a malformed record fails when
        ' the form loads, not when it is constructed.
        bioArg = playerInfo

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmPLayerBio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim img As Image
        Dim logoPath As String
        Dim playerArr() As String
        ' A limit of -1 keeps every field. Index 2 is read before any branch, so a record with
        ' fewer than three fields throws. QB, RB, WR and TE records need at least ten fields; K
        ' records need nine.
        playerArr = Split(bioArg, ":", -1, CompareMethod.Text)

        Dim fplayerName As String
        Dim sal As String
        Dim Pos As String
        Dim tmName As String
        Dim RYards As String
        Dim PYards As String
        Dim CompPerc As String
        Dim PComp As String
        Dim INTs As String
        Dim Atts As String
        Dim AttAvg As String
        Dim Touch As String
        Dim RecYards As String
        Dim Recs As String
        Dim RecAvg As String
        Dim Pats As String
        Dim FGs As String
        Dim FGMiss As String
        Dim PatMiss As String
        Dim FG50 As String
        Dim Points As Integer


        Pos = playerArr(2)

        ' Each branch maps the same indexes to different stats, so field order inside the record
        ' depends on the position. A code that matches no branch leaves the stat labels and price
        ' at their designer text.
        If Pos = "QB" Then
            fplayerName = playerArr(0)
            sal = playerArr(1)
            tmName = playerArr(3)
            PComp = playerArr(4)
            INTs = playerArr(5)
            CompPerc = playerArr(6)
            PYards = playerArr(7)
            Touch = playerArr(8)
            RYards = playerArr(9)

            Dim sLength As Integer
            sLength = Len(sal)
            ' The formatted salary is not returned; the form reads it back from modFormatSal.fCost
            ' further down.
            Call modFormatSal.formatSal(sLength, sal)
            ' After this call the form reads fQBPerc for QB and f_WR_RB_TE_Avg for RB, WR and TE,
            ' so the position code passed in matters.
            Call modFormatSal.formatAvg_Perc(Pos, CompPerc)

            Label3.Text = "Passing Yards:"
            Label4.Text = "Completions:"
            Label5.Text = "Completion Percentage:"
            Label6.Text = "Interceptions:"
            Label7.Text = "Rushing Yards:"
            lblPrice.Text = modFormatSal.fCost
            lblTD.Text = Touch
            lblPos1.Text = PYards
            lblPos2.Text = PComp
            lblPos3.Text = modFormatSal.fQBPerc
            lblPos4.Text = INTs
            lblPos5.Text = RYards


        ElseIf Pos = "RB" Then
            fplayerName = playerArr(0)
            sal = playerArr(1)
            tmName = playerArr(3)
            Atts = playerArr(4)
            RYards = playerArr(5)
            AttAvg = playerArr(6)
            RecYards = playerArr(7)
            Touch = playerArr(8)
            Recs = playerArr(9)

            Call modFormatSal.formatAvg_Perc(Pos, AttAvg)
            Dim sLength As Integer
            sLength = Len(sal)
            Call modFormatSal.formatSal(sLength, sal)

            Label3.Text = "Rushing Yards:"
            Label4.Text = "Rushing Average:"
            Label5.Text = "Rushing Attempts:"
            Label6.Text = "Receiving Yards:"
            Label7.Text = "Receptions:"
            lblPrice.Text = modFormatSal.fCost
            lblTD.Text = Touch
            lblPos1.Text = RYards
            ' RB shows the formatted average in the second slot, whereas WR and TE put it in the
            ' third.
            lblPos2.Text = modFormatSal.f_WR_RB_TE_Avg
            lblPos3.Text = Atts
            lblPos4.Text = RecYards
            lblPos5.Text = Recs


        ElseIf Pos = "WR" Then
            fplayerName = playerArr(0)
            sal = playerArr(1)
            tmName = playerArr(3)
            Recs = playerArr(4)
            RecYards = playerArr(5)
            RYards = playerArr(6)
            RecAvg = playerArr(7)
            Touch = playerArr(8)
            AttAvg = playerArr(9)

            Dim sLength As Integer
            sLength = Len(sal)
            Call modFormatSal.formatSal(sLength, sal)
            Call modFormatSal.formatAvg_Perc(Pos, RecAvg)

            Label3.Text = "Receiving Yards:"
            Label4.Text = "Receptions:"
            Label5.Text = "Reception Average:"
            Label6.Text = "Rushing Yards:"
            Label7.Text = "Rushing Average:"
            lblPrice.Text = modFormatSal.fCost
            lblTD.Text = Touch
            lblPos1.Text = RecYards
            lblPos2.Text = Recs
            lblPos3.Text = modFormatSal.f_WR_RB_TE_Avg
            lblPos4.Text = RYards
            lblPos5.Text = AttAvg


        ElseIf Pos = "TE" Then
            fplayerName = playerArr(0)
            sal = playerArr(1)
            tmName = playerArr(3)
            Recs = playerArr(4)
            RecYards = playerArr(5)
            RYards = playerArr(6)
            RecAvg = playerArr(7)
            Touch = playerArr(8)
            AttAvg = playerArr(9)

            Dim sLength As Integer
            sLength = Len(sal)
            Call modFormatSal.formatSal(sLength, sal)
            Call modFormatSal.formatAvg_Perc(Pos, RecAvg)

            Label3.Text = "Receiving Yards:"
            Label4.Text = "Receptions:"
            Label5.Text = "Receiving Avgerage:"
            Label6.Text = "Rushing Yards:"
            Label7.Text = "Rushing Average:"
            lblPrice.Text = modFormatSal.fCost
            lblTD.Text = Touch
            lblPos1.Text = RecYards
            lblPos2.Text = Recs
            lblPos3.Text = modFormatSal.f_WR_RB_TE_Avg
            lblPos4.Text = RYards
            lblPos5.Text = AttAvg

        ElseIf Pos = "K" Then
            fplayerName = playerArr(0)
            sal = playerArr(1)
            tmName = playerArr(3)
            FGs = playerArr(4)
            Pats = playerArr(5)
            FG50 = playerArr(6)
            FGMiss = playerArr(7)
            PatMiss = playerArr(8)

            Dim sLength As Integer
            sLength = Len(sal)
            Call modFormatSal.formatSal(sLength, sal)
            ' Points are three per field goal plus one per PAT. For example, FGs "4" and Pats "3"
            ' give 4*3+3 = 15. CInt throws if either field is not numeric.
            Points = (CInt(FGs) * 3) + (CInt(Pats))

            ' Only the kicker branch recaptions Label2, because here lblTD shows computed points
            ' instead of field 8.
            Label2.Text = "Total Points:"
            Label3.Text = "Field Goals:"
            Label4.Text = "PAT's:"
            Label5.Text = "Field Goals 50+:"
            Label6.Text = "Field Goal Misses:"
            Label7.Text = "PAT Misses:"

            lblTD.Text = CStr(Points)
            lblPrice.Text = modFormatSal.fCost
            lblPos1.Text = FGs
            lblPos2.Text = Pats
            lblPos3.Text = FG50
            lblPos4.Text = FGMiss
            lblPos5.Text = PatMiss


        End If

        'gets logo path for tmName
        Call modLogo.getLogo(tmName)

        'setting paths for logos
        logoPath = modLogo.logoPath
        ' Image.FromFile throws if the file is missing, and keeps the file open while the image is
        ' in use; the form's Dispose releases it.
        img = Image.FromFile(logoPath)
        lbltmIcon.Image = img

        ' Built after the branch, so for an unrecognised position the name and team are Nothing
        ' and concatenate as empty text.
        lblName.Text = fplayerName + " - " + Pos + ", " + tmName


    End Sub


    Private Sub lblPos5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPos5.Click

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' This is the only handler in the class that dismisses the form, and nothing is passed
        ' back to the caller.
        Me.Close()
    End Sub
End Class
