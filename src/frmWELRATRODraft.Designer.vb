Partial Class frmWELRATRODraft
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpMock As System.Windows.Forms.GroupBox
    Friend WithEvents mnOtherMock As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents lblPosition As System.Windows.Forms.Label
    Friend WithEvents DeleteMock As System.Windows.Forms.MenuItem
    Friend WithEvents lblK As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents lblTE As System.Windows.Forms.Label
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents Bio As System.Windows.Forms.MenuItem
    Friend WithEvents Mock As System.Windows.Forms.MenuItem
    Friend WithEvents lblWR As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents lblRB As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents lvMockDraft As System.Windows.Forms.ListView
    Friend WithEvents lblQB As System.Windows.Forms.Label
    Friend WithEvents lblRunTotal As System.Windows.Forms.Label
    Friend WithEvents lblRunningTotalDisplay As System.Windows.Forms.Label
    Friend WithEvents lblRemainingBalance As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblRemainingBalanceDis As System.Windows.Forms.Label
    Friend WithEvents lblAvg As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents gbPlayerBio As System.Windows.Forms.GroupBox
    Friend WithEvents lblAvgDis As System.Windows.Forms.Label
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmWELRATRODraft))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.Bio = New System.Windows.Forms.MenuItem
        Me.Mock = New System.Windows.Forms.MenuItem
        Me.mnOtherMock = New System.Windows.Forms.MenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblTE = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblRB = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblWR = New System.Windows.Forms.Label
        Me.lblQB = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblK = New System.Windows.Forms.Label
        Me.lblRunTotal = New System.Windows.Forms.Label
        Me.lblRunningTotalDisplay = New System.Windows.Forms.Label
        Me.lblRemainingBalance = New System.Windows.Forms.Label
        Me.lblRemainingBalanceDis = New System.Windows.Forms.Label
        Me.lblAvg = New System.Windows.Forms.Label
        Me.lblAvgDis = New System.Windows.Forms.Label
        Me.lvMockDraft = New System.Windows.Forms.ListView
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.DeleteMock = New System.Windows.Forms.MenuItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.gbPlayerBio = New System.Windows.Forms.GroupBox
        Me.lblPosition = New System.Windows.Forms.Label
        Me.gpMock = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbPlayerBio.SuspendLayout()
        Me.gpMock.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"K", "QB", "RB", "TE", "WR"})
        Me.ComboBox1.Location = New System.Drawing.Point(72, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(528, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(168, 32)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Add a player not on the list"
        '
        'ListView1
        '
        Me.ListView1.ContextMenu = Me.ContextMenu1
        Me.ListView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ListView1.Location = New System.Drawing.Point(16, 56)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(528, 280)
        Me.ListView1.TabIndex = 0
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Bio, Me.Mock, Me.mnOtherMock})
        '
        'Bio
        '
        Me.Bio.Index = 0
        Me.Bio.Text = "Player Bio"
        '
        'Mock
        '
        Me.Mock.Index = 1
        Me.Mock.Text = "Add to Mock Draft"
        '
        'mnOtherMock
        '
        Me.mnOtherMock.Index = 2
        Me.mnOtherMock.Text = "Add to Other Mock"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox2, Me.lblRunTotal, Me.lblRunningTotalDisplay, Me.lblRemainingBalance, Me.lblRemainingBalanceDis, Me.lblAvg, Me.lblAvgDis})
        Me.GroupBox1.Location = New System.Drawing.Point(16, 208)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 128)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mock Draft Vital Stats"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.Label8, Me.lblTE, Me.Label4, Me.lblRB, Me.Label2, Me.lblWR, Me.lblQB, Me.Label10, Me.lblK})
        Me.GroupBox2.Location = New System.Drawing.Point(40, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(456, 48)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Players needed to complete roster"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(184, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "WR:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(296, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 16)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "TE:"
        '
        'lblTE
        '
        Me.lblTE.Location = New System.Drawing.Point(320, 24)
        Me.lblTE.Name = "lblTE"
        Me.lblTE.Size = New System.Drawing.Size(24, 16)
        Me.lblTE.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(104, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "RB:"
        '
        'lblRB
        '
        Me.lblRB.Location = New System.Drawing.Point(128, 24)
        Me.lblRB.Name = "lblRB"
        Me.lblRB.Size = New System.Drawing.Size(24, 16)
        Me.lblRB.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "QB:"
        '
        'lblWR
        '
        Me.lblWR.Location = New System.Drawing.Point(216, 24)
        Me.lblWR.Name = "lblWR"
        Me.lblWR.Size = New System.Drawing.Size(24, 16)
        Me.lblWR.TabIndex = 12
        '
        'lblQB
        '
        Me.lblQB.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.lblQB.Location = New System.Drawing.Point(32, 24)
        Me.lblQB.Name = "lblQB"
        Me.lblQB.Size = New System.Drawing.Size(24, 16)
        Me.lblQB.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(392, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 16)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "K:"
        '
        'lblK
        '
        Me.lblK.Location = New System.Drawing.Point(416, 24)
        Me.lblK.Name = "lblK"
        Me.lblK.Size = New System.Drawing.Size(24, 16)
        Me.lblK.TabIndex = 16
        '
        'lblRunTotal
        '
        Me.lblRunTotal.Location = New System.Drawing.Point(312, 24)
        Me.lblRunTotal.Name = "lblRunTotal"
        Me.lblRunTotal.Size = New System.Drawing.Size(80, 16)
        Me.lblRunTotal.TabIndex = 1
        Me.lblRunTotal.Text = "Running Total:"
        '
        'lblRunningTotalDisplay
        '
        Me.lblRunningTotalDisplay.Location = New System.Drawing.Point(392, 24)
        Me.lblRunningTotalDisplay.Name = "lblRunningTotalDisplay"
        Me.lblRunningTotalDisplay.Size = New System.Drawing.Size(128, 16)
        Me.lblRunningTotalDisplay.TabIndex = 2
        '
        'lblRemainingBalance
        '
        Me.lblRemainingBalance.Location = New System.Drawing.Point(8, 24)
        Me.lblRemainingBalance.Name = "lblRemainingBalance"
        Me.lblRemainingBalance.Size = New System.Drawing.Size(112, 16)
        Me.lblRemainingBalance.TabIndex = 3
        Me.lblRemainingBalance.Text = "Remaining Balance:"
        '
        'lblRemainingBalanceDis
        '
        Me.lblRemainingBalanceDis.Location = New System.Drawing.Point(128, 24)
        Me.lblRemainingBalanceDis.Name = "lblRemainingBalanceDis"
        Me.lblRemainingBalanceDis.Size = New System.Drawing.Size(80, 16)
        Me.lblRemainingBalanceDis.TabIndex = 4
        '
        'lblAvg
        '
        Me.lblAvg.Location = New System.Drawing.Point(56, 48)
        Me.lblAvg.Name = "lblAvg"
        Me.lblAvg.Size = New System.Drawing.Size(48, 16)
        Me.lblAvg.TabIndex = 5
        Me.lblAvg.Text = "Average:"
        '
        'lblAvgDis
        '
        Me.lblAvgDis.Location = New System.Drawing.Point(128, 48)
        Me.lblAvgDis.Name = "lblAvgDis"
        Me.lblAvgDis.Size = New System.Drawing.Size(80, 16)
        Me.lblAvgDis.TabIndex = 6
        '
        'lvMockDraft
        '
        Me.lvMockDraft.ContextMenu = Me.ContextMenu2
        Me.lvMockDraft.Location = New System.Drawing.Point(16, 48)
        Me.lvMockDraft.Name = "lvMockDraft"
        Me.lvMockDraft.Size = New System.Drawing.Size(544, 152)
        Me.lvMockDraft.TabIndex = 0
        '
        'ContextMenu2
        '
        Me.ContextMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.DeleteMock})
        '
        'DeleteMock
        '
        Me.DeleteMock.Index = 0
        Me.DeleteMock.Text = "Delete"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "Exit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4})
        Me.MenuItem2.Text = "Help"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "About"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(752, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 32)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Display Vitals"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(296, 0)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(168, 32)
        Me.cmdSave.TabIndex = 6
        Me.cmdSave.Text = "Save Mock Draft"
        '
        'gbPlayerBio
        '
        Me.gbPlayerBio.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton5, Me.RadioButton4, Me.RadioButton3, Me.RadioButton2, Me.RadioButton1, Me.lblPosition, Me.ListView1, Me.ComboBox1})
        Me.gbPlayerBio.Location = New System.Drawing.Point(16, 64)
        Me.gbPlayerBio.Name = "gbPlayerBio"
        Me.gbPlayerBio.Size = New System.Drawing.Size(560, 344)
        Me.gbPlayerBio.TabIndex = 8
        Me.gbPlayerBio.TabStop = False
        Me.gbPlayerBio.Text = "Player Information"
        '
        'lblPosition
        '
        Me.lblPosition.Location = New System.Drawing.Point(16, 24)
        Me.lblPosition.Name = "lblPosition"
        Me.lblPosition.Size = New System.Drawing.Size(48, 16)
        Me.lblPosition.TabIndex = 2
        Me.lblPosition.Text = "Position"
        '
        'gpMock
        '
        Me.gpMock.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvMockDraft, Me.GroupBox1})
        Me.gpMock.Location = New System.Drawing.Point(576, 64)
        Me.gpMock.Name = "gpMock"
        Me.gpMock.Size = New System.Drawing.Size(568, 344)
        Me.gpMock.TabIndex = 9
        Me.gpMock.TabStop = False
        Me.gpMock.Text = "Mock Draft"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(280, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(40, 16)
        Me.RadioButton1.TabIndex = 21
        Me.RadioButton1.Text = "QB"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(336, 24)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(40, 16)
        Me.RadioButton2.TabIndex = 22
        Me.RadioButton2.Text = "RB"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(392, 24)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton3.TabIndex = 23
        Me.RadioButton3.Text = "WR"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(448, 24)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(40, 16)
        Me.RadioButton4.TabIndex = 24
        Me.RadioButton4.Text = "TE"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(496, 24)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(40, 16)
        Me.RadioButton5.TabIndex = 25
        Me.RadioButton5.Text = "K"
        '
        'frmWELRATRODraft
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1152, 425)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.gpMock, Me.gbPlayerBio, Me.cmdSave, Me.Button1, Me.Button2})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmWELRATRODraft"
        Me.Text = "WELRATRO Draft Form"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.gbPlayerBio.ResumeLayout(False)
        Me.gpMock.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
