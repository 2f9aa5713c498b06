<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Maps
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
    Me.ListBox1 = New System.Windows.Forms.ListBox()
    Me.SuspendLayout()
    '
    'ListBox1
    '
    Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ListBox1.FormattingEnabled = True
    Me.ListBox1.Items.AddRange(New Object() {"Listed below are the maps that we will play on and the gametypes that will go with that game. ", "", "Maps = ", "Lockout ", "Midship ", "Colossus", "Beaver Creek", "Warlock ", "Sanctuary ", "", "Gametypes Per Map =", "", "Lockout - MLG FFA , MLG 1 Flag", "Midship - MLG FFA , MLG Team , MLG 1 Flag, MLG Flag Per Team, MLG Flag Neutr" & _
            "al, MLG King of the Hill and MLG Oddball.", "Colossus - MLG Rifles (Team), MLG Neutral Flag, MLG Flag Per Team", "Beaver Creek - MLG FFA, MLG Team , MLG Flag Per Team , MLG Oddball", "Warlock - MLG FFA , MLG Team , MLG Neutral Flag, MLG Flag Per Team", "Sanctuary - MLG FFA, MLG Team , MLG Neutral Flag Snipers, MLG Neutral Flag, MLG" & _
            " Flag Per Team"})
    Me.ListBox1.Location = New System.Drawing.Point(0, 0)
    Me.ListBox1.Name = "ListBox1"
    Me.ListBox1.Size = New System.Drawing.Size(795, 524)
    Me.ListBox1.TabIndex = 0
    '
    'Maps
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(795, 525)
    Me.Controls.Add(Me.ListBox1)
    Me.Name = "Maps"
    Me.Text = "Maps"
    Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
