<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GamelistX
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents Label12 As Label
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents LoginChecker As Timer
    Friend WithEvents PictureBox48 As PictureBox
    Friend WithEvents PictureBox49 As PictureBox
    Friend WithEvents Label13 As Label
    Friend WithEvents PictureBox50 As PictureBox
    Friend WithEvents PictureBox51 As PictureBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents PictureBox52 As PictureBox
    Friend WithEvents PictureBox54 As PictureBox
    Friend WithEvents Label16 As Label
    Friend WithEvents PictureBox55 As PictureBox
    Friend WithEvents PictureBox56 As PictureBox
    Friend WithEvents PictureBox57 As PictureBox
    Friend WithEvents PictureBox58 As PictureBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents PictureBox59 As PictureBox
    Friend WithEvents PictureBox60 As PictureBox
    Friend WithEvents PictureBox61 As PictureBox
    Friend WithEvents PictureBox63 As PictureBox
    Friend WithEvents PictureBox64 As PictureBox
    Friend WithEvents PictureBox65 As PictureBox
    Friend WithEvents PictureBox66 As PictureBox
    Friend WithEvents Label19 As Label
    Friend WithEvents PictureBox67 As PictureBox
    Friend WithEvents PictureBox68 As PictureBox
    Friend WithEvents PictureBox69 As PictureBox
    Friend WithEvents PictureBox70 As PictureBox
    Friend WithEvents PictureBox71 As PictureBox
    Friend WithEvents PictureBox72 As PictureBox
    Friend WithEvents PictureBox73 As PictureBox

    'Creates the controls whose Click events the form handles; FlowLayoutPanel1 lays them out
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FlowLayoutPanel1 = New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .AutoScroll = True}
        Me.Button10 = New Button() With {.Name = "Button10", .Text = "Button10"}
        Me.Label4 = New Label() With {.Name = "Label4", .Text = "Label4"}
        Me.Label7 = New Label() With {.Name = "Label7", .Text = "Label7"}
        Me.Label10 = New Label() With {.Name = "Label10", .Text = "Label10"}
        Me.Label11 = New Label() With {.Name = "Label11", .Text = "Label11"}
        Me.Label12 = New Label() With {.Name = "Label12", .Text = "Label12"}
        Me.Label17 = New Label() With {.Name = "Label17", .Text = "Label17"}
        Me.Label19 = New Label() With {.Name = "Label19", .Text = "Label19"}
        Me.Label20 = New Label() With {.Name = "Label20", .Text = "Label20"}
        Me.Label22 = New Label() With {.Name = "Label22", .Text = "Label22"}
        Me.Label33 = New Label() With {.Name = "Label33", .Text = "Label33"}
        Me.Label38 = New Label() With {.Name = "Label38", .Text = "Label38"}
        Me.PictureBox1 = New PictureBox() With {.Name = "PictureBox1", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox2 = New PictureBox() With {.Name = "PictureBox2", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox3 = New PictureBox() With {.Name = "PictureBox3", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox4 = New PictureBox() With {.Name = "PictureBox4", .BorderStyle = BorderStyle.FixedSingle}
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
        Me.PictureBox29 = New PictureBox() With {.Name = "PictureBox29", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox30 = New PictureBox() With {.Name = "PictureBox30", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox31 = New PictureBox() With {.Name = "PictureBox31", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox32 = New PictureBox() With {.Name = "PictureBox32", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox33 = New PictureBox() With {.Name = "PictureBox33", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox34 = New PictureBox() With {.Name = "PictureBox34", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox35 = New PictureBox() With {.Name = "PictureBox35", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox36 = New PictureBox() With {.Name = "PictureBox36", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox37 = New PictureBox() With {.Name = "PictureBox37", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox38 = New PictureBox() With {.Name = "PictureBox38", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox39 = New PictureBox() With {.Name = "PictureBox39", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox40 = New PictureBox() With {.Name = "PictureBox40", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox41 = New PictureBox() With {.Name = "PictureBox41", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox44 = New PictureBox() With {.Name = "PictureBox44", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox48 = New PictureBox() With {.Name = "PictureBox48", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox49 = New PictureBox() With {.Name = "PictureBox49", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox50 = New PictureBox() With {.Name = "PictureBox50", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox51 = New PictureBox() With {.Name = "PictureBox51", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox52 = New PictureBox() With {.Name = "PictureBox52", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox54 = New PictureBox() With {.Name = "PictureBox54", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox55 = New PictureBox() With {.Name = "PictureBox55", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox56 = New PictureBox() With {.Name = "PictureBox56", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox57 = New PictureBox() With {.Name = "PictureBox57", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox58 = New PictureBox() With {.Name = "PictureBox58", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox59 = New PictureBox() With {.Name = "PictureBox59", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox60 = New PictureBox() With {.Name = "PictureBox60", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox61 = New PictureBox() With {.Name = "PictureBox61", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox63 = New PictureBox() With {.Name = "PictureBox63", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox64 = New PictureBox() With {.Name = "PictureBox64", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox65 = New PictureBox() With {.Name = "PictureBox65", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox66 = New PictureBox() With {.Name = "PictureBox66", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox67 = New PictureBox() With {.Name = "PictureBox67", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox68 = New PictureBox() With {.Name = "PictureBox68", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox69 = New PictureBox() With {.Name = "PictureBox69", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox70 = New PictureBox() With {.Name = "PictureBox70", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox71 = New PictureBox() With {.Name = "PictureBox71", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox72 = New PictureBox() With {.Name = "PictureBox72", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox73 = New PictureBox() With {.Name = "PictureBox73", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox74 = New PictureBox() With {.Name = "PictureBox74", .BorderStyle = BorderStyle.FixedSingle}
        Me.FlowLayoutPanel1.Controls.AddRange(New Control() {Me.Button10, Me.Label4, Me.Label7, Me.Label10, Me.Label11, Me.Label12, Me.Label17, Me.Label19, Me.Label20, Me.Label22, Me.Label33, Me.Label38, Me.PictureBox1, Me.PictureBox2, Me.PictureBox3, Me.PictureBox4, Me.PictureBox6, Me.PictureBox7, Me.PictureBox8, Me.PictureBox9, Me.PictureBox10, Me.PictureBox11, Me.PictureBox12, Me.PictureBox13, Me.PictureBox14, Me.PictureBox15, Me.PictureBox16, Me.PictureBox18, Me.PictureBox19, Me.PictureBox20, Me.PictureBox21, Me.PictureBox22, Me.PictureBox23, Me.PictureBox24, Me.PictureBox25, Me.PictureBox26, Me.PictureBox27, Me.PictureBox28, Me.PictureBox29, Me.PictureBox30, Me.PictureBox31, Me.PictureBox32, Me.PictureBox33, Me.PictureBox34, Me.PictureBox35, Me.PictureBox36, Me.PictureBox37, Me.PictureBox38, Me.PictureBox39, Me.PictureBox40, Me.PictureBox41, Me.PictureBox44, Me.PictureBox48, Me.PictureBox49, Me.PictureBox50, Me.PictureBox51, Me.PictureBox52, Me.PictureBox54, Me.PictureBox55, Me.PictureBox56, Me.PictureBox57, Me.PictureBox58, Me.PictureBox59, Me.PictureBox60, Me.PictureBox61, Me.PictureBox63, Me.PictureBox64, Me.PictureBox65, Me.PictureBox66, Me.PictureBox67, Me.PictureBox68, Me.PictureBox69, Me.PictureBox70, Me.PictureBox71, Me.PictureBox72, Me.PictureBox73, Me.PictureBox74})
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "GamelistX"
        Me.Text = "GamelistX"
    End Sub
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
End Class
