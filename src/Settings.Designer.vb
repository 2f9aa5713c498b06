<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Number Of Rounds = 1")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Score To Win Round = 50")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Round Time Limit = 20 Minutes")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rounds Reset Map = On")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Resolve Ties = On")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Match Options", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Max Active Players = 16")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lives Per Round = Unlimited")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Respawn Time = 5 Seconds")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Suicide Penalty = None")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shield Type = Normal Shields")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Motion Sensor = Off")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Active Camo = Off")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Extra Damage = Off")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Damage Resistance = Off")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Player Options", New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15})
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Team Play = Off")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Team Scoring = Sum")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Team Changing = On")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Friendly Fire = On")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Respawn Time Modifier = None")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Betrayal Penalty = 10 Seconds")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Force Even Teams = Off")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Team Options", New System.Windows.Forms.TreeNode() {TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23})
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bonus Points = Off")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Suicide Point Loss = On")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Death Point Loss = Off")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Slayer Options", New System.Windows.Forms.TreeNode() {TreeNode25, TreeNode26, TreeNode27})
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle Respawn Time = No Respawn")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Primary Light Vehicle = None")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Secondary Light Vehicle = None")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Primary Heavy Vehicle = None")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Banshee = Off")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Primary Turret = None")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Secondary Turret = None")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle Options", New System.Windows.Forms.TreeNode() {TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35})
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Starting Weapon = Battle Rifle")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Secondary Weapon = Magnum")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Starting Grenades = On")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Weapons On Map = Human")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Weapon Respawn Time = Double Time")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Grenades On Map = On")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Overshields = Off")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Active Camouflage = Off")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Equipment Options", New System.Windows.Forms.TreeNode() {TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MLG 2006", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode16, TreeNode24, TreeNode28, TreeNode36, TreeNode45})
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.White
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Node7"
        TreeNode1.Text = "Number Of Rounds = 1"
        TreeNode2.Name = "Node8"
        TreeNode2.Text = "Score To Win Round = 50"
        TreeNode3.Name = "Node9"
        TreeNode3.Text = "Round Time Limit = 20 Minutes"
        TreeNode4.Name = "Node10"
        TreeNode4.Text = "Rounds Reset Map = On"
        TreeNode5.Name = "Node11"
        TreeNode5.Text = "Resolve Ties = On"
        TreeNode6.Name = "Node1"
        TreeNode6.Text = "Match Options"
        TreeNode7.Name = "Node0"
        TreeNode7.Text = "Max Active Players = 16"
        TreeNode8.Name = "Node1"
        TreeNode8.Text = "Lives Per Round = Unlimited"
        TreeNode9.Name = "Node2"
        TreeNode9.Text = "Respawn Time = 5 Seconds"
        TreeNode10.Name = "Node3"
        TreeNode10.Text = "Suicide Penalty = None"
        TreeNode11.Name = "Node4"
        TreeNode11.Text = "Shield Type = Normal Shields"
        TreeNode12.Name = "Node5"
        TreeNode12.Text = "Motion Sensor = Off"
        TreeNode13.Name = "Node6"
        TreeNode13.Text = "Active Camo = Off"
        TreeNode14.Name = "Node7"
        TreeNode14.Text = "Extra Damage = Off"
        TreeNode15.Name = "Node8"
        TreeNode15.Text = "Damage Resistance = Off"
        TreeNode16.Name = "Node2"
        TreeNode16.Text = "Player Options"
        TreeNode17.Name = "Node9"
        TreeNode17.Text = "Team Play = Off"
        TreeNode18.Name = "Node10"
        TreeNode18.Text = "Team Scoring = Sum"
        TreeNode19.Name = "Node11"
        TreeNode19.Text = "Team Changing = On"
        TreeNode20.Name = "Node12"
        TreeNode20.Text = "Friendly Fire = On"
        TreeNode21.Name = "Node13"
        TreeNode21.Text = "Respawn Time Modifier = None"
        TreeNode22.Name = "Node14"
        TreeNode22.Text = "Betrayal Penalty = 10 Seconds"
        TreeNode23.Name = "Node15"
        TreeNode23.Text = "Force Even Teams = Off"
        TreeNode24.Name = "Node3"
        TreeNode24.Text = "Team Options"
        TreeNode25.Name = "Node16"
        TreeNode25.Text = "Bonus Points = Off"
        TreeNode26.Name = "Node17"
        TreeNode26.Text = "Suicide Point Loss = On"
        TreeNode27.Name = "Node18"
        TreeNode27.Text = "Death Point Loss = Off"
        TreeNode28.Name = "Node4"
        TreeNode28.Text = "Slayer Options"
        TreeNode29.Name = "Node19"
        TreeNode29.Text = "Vehicle Respawn Time = No Respawn"
        TreeNode30.Name = "Node20"
        TreeNode30.Text = "Primary Light Vehicle = None"
        TreeNode31.Name = "Node21"
        TreeNode31.Text = "Secondary Light Vehicle = None"
        TreeNode32.Name = "Node22"
        TreeNode32.Text = "Primary Heavy Vehicle = None"
        TreeNode33.Name = "Node23"
        TreeNode33.Text = "Banshee = Off"
        TreeNode34.Name = "Node24"
        TreeNode34.Text = "Primary Turret = None"
        TreeNode35.Name = "Node25"
        TreeNode35.Text = "Secondary Turret = None"
        TreeNode36.Name = "Node5"
        TreeNode36.Text = "Vehicle Options"
        TreeNode37.Name = "Node26"
        TreeNode37.Text = "Starting Weapon = Battle Rifle"
        TreeNode38.Name = "Node27"
        TreeNode38.Text = "Secondary Weapon = Magnum"
        TreeNode39.Name = "Node28"
        TreeNode39.Text = "Starting Grenades = On"
        TreeNode40.Name = "Node29"
        TreeNode40.Text = "Weapons On Map = Human"
        TreeNode41.Name = "Node30"
        TreeNode41.Text = "Weapon Respawn Time = Double Time"
        TreeNode42.Name = "Node31"
        TreeNode42.Text = "Grenades On Map = On"
        TreeNode43.Name = "Node32"
        TreeNode43.Text = "Overshields = Off"
        TreeNode44.Name = "Node33"
        TreeNode44.Text = "Active Camouflage = Off"
        TreeNode45.Name = "Node6"
        TreeNode45.Text = "Equipment Options"
        TreeNode46.Name = "Node0"
        TreeNode46.Text = "MLG 2006"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode46})
        Me.TreeView1.Size = New System.Drawing.Size(720, 498)
        Me.TreeView1.TabIndex = 0
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 498)
        Me.Controls.Add(Me.TreeView1)
        Me.Name = "Settings"
        Me.Text = "Settings"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
End Class
