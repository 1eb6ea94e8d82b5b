<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GamelistQ
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label37 As Label
    Friend WithEvents PictureBox39 As PictureBox
    Friend WithEvents Label36 As Label
    Friend WithEvents PictureBox37 As PictureBox
    Friend WithEvents Label35 As Label
    Friend WithEvents PictureBox36 As PictureBox
    Friend WithEvents Label34 As Label
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents Label33 As Label
    Friend WithEvents PictureBox34 As PictureBox
    Friend WithEvents Label32 As Label
    Friend WithEvents PictureBox33 As PictureBox
    Friend WithEvents Label31 As Label
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents Label30 As Label
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents Label29 As Label
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents PictureBox44 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox38 As PictureBox
    Friend WithEvents Label11 As Label
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents Label10 As Label
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents Label22 As Label
    Friend WithEvents PictureBox75 As PictureBox
    Friend WithEvents PictureBox76 As PictureBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents PictureBox73 As PictureBox
    Friend WithEvents PictureBox74 As PictureBox
    Friend WithEvents LoginChecker As Timer
    Friend WithEvents PictureBox71 As PictureBox
    Friend WithEvents PictureBox72 As PictureBox
    Friend WithEvents PictureBox69 As PictureBox
    Friend WithEvents PictureBox70 As PictureBox
    Friend WithEvents PictureBox67 As PictureBox
    Friend WithEvents PictureBox68 As PictureBox
    Friend WithEvents Label19 As Label
    Friend WithEvents PictureBox65 As PictureBox
    Friend WithEvents PictureBox66 As PictureBox
    Friend WithEvents PictureBox64 As PictureBox
    Friend WithEvents PictureBox61 As PictureBox
    Friend WithEvents PictureBox63 As PictureBox
    Friend WithEvents Label18 As Label
    Friend WithEvents PictureBox59 As PictureBox
    Friend WithEvents PictureBox60 As PictureBox
    Friend WithEvents Label17 As Label
    Friend WithEvents PictureBox57 As PictureBox
    Friend WithEvents PictureBox58 As PictureBox
    Friend WithEvents PictureBox55 As PictureBox
    Friend WithEvents PictureBox56 As PictureBox
    Friend WithEvents PictureBox54 As PictureBox
    Friend WithEvents Label16 As Label
    Friend WithEvents PictureBox52 As PictureBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents PictureBox50 As PictureBox
    Friend WithEvents PictureBox51 As PictureBox
    Friend WithEvents Label13 As Label
    Friend WithEvents PictureBox48 As PictureBox
    Friend WithEvents PictureBox49 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents Label12 As Label
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox62 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label23 As Label

    'Creates the controls whose Click events the form handles; FlowLayoutPanel1 lays them out
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FlowLayoutPanel1 = New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .AutoScroll = True}
        Me.Label10 = New Label() With {.Name = "Label10", .Text = "Label10"}
        Me.Label11 = New Label() With {.Name = "Label11", .Text = "Label11"}
        Me.Label19 = New Label() With {.Name = "Label19", .Text = "Label19"}
        Me.Label20 = New Label() With {.Name = "Label20", .Text = "Label20"}
        Me.Label22 = New Label() With {.Name = "Label22", .Text = "Label22"}
        Me.PictureBox18 = New PictureBox() With {.Name = "PictureBox18", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox19 = New PictureBox() With {.Name = "PictureBox19", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox20 = New PictureBox() With {.Name = "PictureBox20", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox21 = New PictureBox() With {.Name = "PictureBox21", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox22 = New PictureBox() With {.Name = "PictureBox22", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox23 = New PictureBox() With {.Name = "PictureBox23", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox24 = New PictureBox() With {.Name = "PictureBox24", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox26 = New PictureBox() With {.Name = "PictureBox26", .BorderStyle = BorderStyle.FixedSingle}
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
        Me.PictureBox44 = New PictureBox() With {.Name = "PictureBox44", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox67 = New PictureBox() With {.Name = "PictureBox67", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox68 = New PictureBox() With {.Name = "PictureBox68", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox69 = New PictureBox() With {.Name = "PictureBox69", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox70 = New PictureBox() With {.Name = "PictureBox70", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox71 = New PictureBox() With {.Name = "PictureBox71", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox72 = New PictureBox() With {.Name = "PictureBox72", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox73 = New PictureBox() With {.Name = "PictureBox73", .BorderStyle = BorderStyle.FixedSingle}
        Me.PictureBox74 = New PictureBox() With {.Name = "PictureBox74", .BorderStyle = BorderStyle.FixedSingle}
        Me.FlowLayoutPanel1.Controls.AddRange(New Control() {Me.Label10, Me.Label11, Me.Label19, Me.Label20, Me.Label22, Me.PictureBox18, Me.PictureBox19, Me.PictureBox20, Me.PictureBox21, Me.PictureBox22, Me.PictureBox23, Me.PictureBox24, Me.PictureBox26, Me.PictureBox29, Me.PictureBox30, Me.PictureBox31, Me.PictureBox32, Me.PictureBox33, Me.PictureBox34, Me.PictureBox35, Me.PictureBox36, Me.PictureBox37, Me.PictureBox38, Me.PictureBox39, Me.PictureBox44, Me.PictureBox67, Me.PictureBox68, Me.PictureBox69, Me.PictureBox70, Me.PictureBox71, Me.PictureBox72, Me.PictureBox73, Me.PictureBox74})
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "GamelistQ"
        Me.Text = "GamelistQ"
    End Sub
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
End Class
