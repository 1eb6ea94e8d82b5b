<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KnifeValorant2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtPoints As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label11 As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Label12 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Label13 As Label
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents Label15 As Label
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Label16 As Label
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Label17 As Label
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents Label18 As Label
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents Label19 As Label
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents Label20 As Label
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents Label21 As Label
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents Label22 As Label
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents Label23 As Label
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents Label24 As Label
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents Label25 As Label
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents Label26 As Label
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents Label27 As Label
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents Label28 As Label
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents Label29 As Label
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents Label30 As Label
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents Label31 As Label
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents Label32 As Label
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents Label33 As Label
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents Label34 As Label
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label95 As Label

    'Creates the controls whose Click events the form handles; FlowLayoutPanel1 lays them out
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FlowLayoutPanel1 = New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .AutoScroll = True}
        Me.Label2 = New Label() With {.Name = "Label2", .Text = "Label2"}
        Me.Label3 = New Label() With {.Name = "Label3", .Text = "Label3"}
        Me.PictureBox1 = New PictureBox() With {.Name = "PictureBox1", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox2 = New PictureBox() With {.Name = "PictureBox2", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox3 = New PictureBox() With {.Name = "PictureBox3", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox4 = New PictureBox() With {.Name = "PictureBox4", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox5 = New PictureBox() With {.Name = "PictureBox5", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox6 = New PictureBox() With {.Name = "PictureBox6", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox7 = New PictureBox() With {.Name = "PictureBox7", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox8 = New PictureBox() With {.Name = "PictureBox8", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox9 = New PictureBox() With {.Name = "PictureBox9", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox10 = New PictureBox() With {.Name = "PictureBox10", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox11 = New PictureBox() With {.Name = "PictureBox11", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox12 = New PictureBox() With {.Name = "PictureBox12", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox13 = New PictureBox() With {.Name = "PictureBox13", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox14 = New PictureBox() With {.Name = "PictureBox14", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox15 = New PictureBox() With {.Name = "PictureBox15", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox16 = New PictureBox() With {.Name = "PictureBox16", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox17 = New PictureBox() With {.Name = "PictureBox17", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox18 = New PictureBox() With {.Name = "PictureBox18", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox19 = New PictureBox() With {.Name = "PictureBox19", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox20 = New PictureBox() With {.Name = "PictureBox20", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox21 = New PictureBox() With {.Name = "PictureBox21", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox22 = New PictureBox() With {.Name = "PictureBox22", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox23 = New PictureBox() With {.Name = "PictureBox23", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox24 = New PictureBox() With {.Name = "PictureBox24", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox25 = New PictureBox() With {.Name = "PictureBox25", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox26 = New PictureBox() With {.Name = "PictureBox26", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox27 = New PictureBox() With {.Name = "PictureBox27", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox28 = New PictureBox() With {.Name = "PictureBox28", .BorderStyle = BorderStyle.FixedSingle}
        Me.FlowLayoutPanel1.Controls.AddRange(New Control() {Me.Label2, Me.Label3, Me.PictureBox1, Me.PictureBox2, Me.PictureBox3, Me.PictureBox4, Me.PictureBox5, Me.PictureBox6, Me.PictureBox7, Me.PictureBox8, Me.PictureBox9, Me.PictureBox10, Me.PictureBox11, Me.PictureBox12, Me.PictureBox13, Me.PictureBox14, Me.PictureBox15, Me.PictureBox16, Me.PictureBox17, Me.PictureBox18, Me.PictureBox19, Me.PictureBox20, Me.PictureBox21, Me.PictureBox22, Me.PictureBox23, Me.PictureBox24, Me.PictureBox25, Me.PictureBox26, Me.PictureBox27, Me.PictureBox28})
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "KnifeValorant2"
        Me.Text = "KnifeValorant2"
    End Sub
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
End Class
