<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.TabControl1 = New TabControl()
        Me.FlowLayoutPanel1 = New FlowLayoutPanel()
        Me.Label31 = New Label()
        Me.TextNumber30 = New TextNumber()
        Me.Label32 = New Label()
        Me.Label33 = New Label()
        Me.TextNumber31 = New TextNumber()
        Me.TextNumber32 = New TextNumber()
        Me.Label34 = New Label()
        Me.TextNumber33 = New TextNumber()
        Me.Label35 = New Label()
        Me.Label36 = New Label()
        Me.TextNumber34 = New TextNumber()
        Me.TextNumber35 = New TextNumber()
        Me.Label37 = New Label()
        Me.TextNumber36 = New TextNumber()
        Me.Label38 = New Label()
        Me.Label39 = New Label()
        Me.TextNumber37 = New TextNumber()
        Me.TextNumber38 = New TextNumber()
        Me.Label40 = New Label()
        Me.TextNumber39 = New TextNumber()
        Me.Label41 = New Label()
        Me.Label42 = New Label()
        Me.TextNumber40 = New TextNumber()
        Me.TextNumber41 = New TextNumber()
        Me.Label43 = New Label()
        Me.TextNumber42 = New TextNumber()
        Me.Label44 = New Label()
        Me.TextNumber43 = New TextNumber()
        Me.TextNumber44 = New TextNumber()
        Me.TextNumber45 = New TextNumber()
        Me.Label45 = New Label()
        Me.Label46 = New Label()
        Me.Label47 = New Label()
        Me.Label48 = New Label()
        Me.TextNumber46 = New TextNumber()
        Me.TextNumber47 = New TextNumber()
        Me.TextNumber48 = New TextNumber()
        Me.Label49 = New Label()
        Me.TabPage3 = New TabPage()
        Me.Label50 = New Label()
        Me.Label51 = New Label()
        Me.Label54 = New Label()
        Me.Label52 = New Label()
        Me.Label55 = New Label()
        Me.Label56 = New Label()
        Me.Label53 = New Label()
        Me.Label57 = New Label()
        Me.Label58 = New Label()
        Me.Label59 = New Label()
        Me.Label60 = New Label()
        Me.Label61 = New Label()
        Me.Label62 = New Label()
        Me.Label63 = New Label()
        Me.Label64 = New Label()
        Me.Label65 = New Label()
        Me.Label66 = New Label()
        Me.Label67 = New Label()
        Me.Label68 = New Label()
        Me.Label69 = New Label()
        Me.Label70 = New Label()
        Me.Label71 = New Label()
        Me.Label72 = New Label()
        Me.Label73 = New Label()
        Me.Label74 = New Label()
        Me.Label75 = New Label()
        Me.Label76 = New Label()
        Me.Label77 = New Label()
        Me.Label78 = New Label()
        Me.TextNumber49 = New TextNumber()
        Me.TextNumber55 = New TextNumber()
        Me.TextNumber50 = New TextNumber()
        Me.TextNumber56 = New TextNumber()
        Me.TextNumber51 = New TextNumber()
        Me.TextNumber52 = New TextNumber()
        Me.TextNumber53 = New TextNumber()
        Me.TextNumber54 = New TextNumber()
        Me.TextNumber57 = New TextNumber()
        Me.TextNumber58 = New TextNumber()
        Me.TextNumber59 = New TextNumber()
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = DockStyle.Fill
        Me.TabPage3.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabPage3.Text = "TabPage3"
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = DockStyle.Fill
        Me.FlowLayoutPanel1.Controls.AddRange(New Control() {Me.Label31, Me.TextNumber30, Me.Label32, Me.Label33, Me.TextNumber31, Me.TextNumber32, Me.Label34, Me.TextNumber33, Me.Label35, Me.Label36, Me.TextNumber34, Me.TextNumber35, Me.Label37, Me.TextNumber36, Me.Label38, Me.Label39, Me.TextNumber37, Me.TextNumber38, Me.Label40, Me.TextNumber39, Me.Label41, Me.Label42, Me.TextNumber40, Me.TextNumber41, Me.Label43, Me.TextNumber42, Me.Label44, Me.TextNumber43, Me.TextNumber44, Me.TextNumber45, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.TextNumber46, Me.TextNumber47, Me.TextNumber48, Me.Label49, Me.Label50, Me.Label51, Me.Label54, Me.Label52, Me.Label55, Me.Label56, Me.Label53, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label71, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label77, Me.Label78, Me.TextNumber49, Me.TextNumber55, Me.TextNumber50, Me.TextNumber56, Me.TextNumber51, Me.TextNumber52, Me.TextNumber53, Me.TextNumber54, Me.TextNumber57, Me.TextNumber58, Me.TextNumber59})
        Me.Label31.Text = "Label31"
        Me.Label32.Text = "Label32"
        Me.Label33.Text = "Label33"
        Me.Label34.Text = "Label34"
        Me.Label35.Text = "Label35"
        Me.Label36.Text = "Label36"
        Me.Label37.Text = "Label37"
        Me.Label38.Text = "Label38"
        Me.Label39.Text = "Label39"
        Me.Label40.Text = "Label40"
        Me.Label41.Text = "Label41"
        Me.Label42.Text = "Label42"
        Me.Label43.Text = "Label43"
        Me.Label44.Text = "Label44"
        Me.Label45.Text = "Label45"
        Me.Label46.Text = "Label46"
        Me.Label47.Text = "Label47"
        Me.Label48.Text = "Label48"
        Me.Label49.Text = "Label49"
        Me.Label50.Text = "Label50"
        Me.Label51.Text = "Label51"
        Me.Label54.Text = "Label54"
        Me.Label52.Text = "Label52"
        Me.Label55.Text = "Label55"
        Me.Label56.Text = "Label56"
        Me.Label53.Text = "Label53"
        Me.Label57.Text = "Label57"
        Me.Label58.Text = "Label58"
        Me.Label59.Text = "Label59"
        Me.Label60.Text = "Label60"
        Me.Label61.Text = "Label61"
        Me.Label62.Text = "Label62"
        Me.Label63.Text = "Label63"
        Me.Label64.Text = "Label64"
        Me.Label65.Text = "Label65"
        Me.Label66.Text = "Label66"
        Me.Label67.Text = "Label67"
        Me.Label68.Text = "Label68"
        Me.Label69.Text = "Label69"
        Me.Label70.Text = "Label70"
        Me.Label71.Text = "Label71"
        Me.Label72.Text = "Label72"
        Me.Label73.Text = "Label73"
        Me.Label74.Text = "Label74"
        Me.Label75.Text = "Label75"
        Me.Label76.Text = "Label76"
        Me.Label77.Text = "Label77"
        Me.Label78.Text = "Label78"
        Me.Controls.Add(Me.TabControl1)
    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel

    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextNumber30 As FenbeVo.TextNumber
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextNumber31 As FenbeVo.TextNumber
    Friend WithEvents TextNumber32 As FenbeVo.TextNumber
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextNumber33 As FenbeVo.TextNumber
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextNumber34 As FenbeVo.TextNumber
    Friend WithEvents TextNumber35 As FenbeVo.TextNumber
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextNumber36 As FenbeVo.TextNumber
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextNumber37 As FenbeVo.TextNumber
    Friend WithEvents TextNumber38 As FenbeVo.TextNumber
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextNumber39 As FenbeVo.TextNumber
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextNumber40 As FenbeVo.TextNumber
    Friend WithEvents TextNumber41 As FenbeVo.TextNumber
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextNumber42 As FenbeVo.TextNumber
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextNumber43 As FenbeVo.TextNumber
    Friend WithEvents TextNumber44 As FenbeVo.TextNumber
    Friend WithEvents TextNumber45 As FenbeVo.TextNumber
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextNumber46 As FenbeVo.TextNumber
    Friend WithEvents TextNumber47 As FenbeVo.TextNumber
    Friend WithEvents TextNumber48 As FenbeVo.TextNumber
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextNumber49 As FenbeVo.TextNumber
    Friend WithEvents TextNumber55 As FenbeVo.TextNumber
    Friend WithEvents TextNumber50 As FenbeVo.TextNumber
    Friend WithEvents TextNumber56 As FenbeVo.TextNumber
    Friend WithEvents TextNumber51 As FenbeVo.TextNumber
    Friend WithEvents TextNumber52 As FenbeVo.TextNumber
    Friend WithEvents TextNumber53 As FenbeVo.TextNumber
    Friend WithEvents TextNumber54 As FenbeVo.TextNumber
    Friend WithEvents TextNumber57 As FenbeVo.TextNumber
    Friend WithEvents TextNumber58 As FenbeVo.TextNumber
    Friend WithEvents TextNumber59 As FenbeVo.TextNumber
End Class
