<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OldTestamentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Genesis = New System.Windows.Forms.ToolStripMenuItem
        Me.Exodus = New System.Windows.Forms.ToolStripMenuItem
        Me.Leviticus = New System.Windows.Forms.ToolStripMenuItem
        Me.Numbers = New System.Windows.Forms.ToolStripMenuItem
        Me.Deuteronomy = New System.Windows.Forms.ToolStripMenuItem
        Me.Joshua = New System.Windows.Forms.ToolStripMenuItem
        Me.Judges = New System.Windows.Forms.ToolStripMenuItem
        Me.Ruth = New System.Windows.Forms.ToolStripMenuItem
        Me.Samuels = New System.Windows.Forms.ToolStripMenuItem
        Me.SamuelToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SamuelToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.KingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.KingsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ChroniclesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChroniclesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ChroniclesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.EzraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NehemiahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EstherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JobToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PsalmsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProverbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EcclesiastesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SongOfSolomonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IsaiahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JeremiahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LamentationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EzekielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DanielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OldTestamentContToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HoseaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JoelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AmosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ObadiahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JonahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NahumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HabakkukToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZephaniahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HaggaiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZechariahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MalachiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewTestamentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MatthewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LukeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JohnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RomansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CorinthiansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CorinthiansToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CorinthiansToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.GalatiansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EphesiansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhilippiansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColossiansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThessaloniansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThessaloniansToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ThessaloniansToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.TimothyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimothyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TimothyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.TitusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhilemonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HebrewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PeterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PeterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PeterToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.JohnsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JohnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.JohnToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.JohnToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.JudeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RevelationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.wWeb = New System.Windows.Forms.WebBrowser
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdRefresh = New System.Windows.Forms.Button
        Me.cmdHome = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.cmdForward = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnChristianAnswers = New System.Windows.Forms.Button
        Me.btnPromiseKeepers = New System.Windows.Forms.Button
        Me.btnBillyGraham = New System.Windows.Forms.Button
        Me.btnSermonSearch = New System.Windows.Forms.Button
        Me.btnHistory = New System.Windows.Forms.Button
        Me.btnLexicons = New System.Windows.Forms.Button
        Me.btnEncyclopedias = New System.Windows.Forms.Button
        Me.btnDictionaries = New System.Windows.Forms.Button
        Me.btnConcordances = New System.Windows.Forms.Button
        Me.btnCommentaries = New System.Windows.Forms.Button
        Me.btnBlueLetterBible = New System.Windows.Forms.Button
        Me.lbCaption = New System.Windows.Forms.Label
        Me.cboURL = New System.Windows.Forms.ComboBox
        Me.cmdGo = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem, Me.OldTestamentToolStripMenuItem, Me.OldTestamentContToolStripMenuItem, Me.NewTestamentToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(967, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem, Me.KidsMivoBexWebsiteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutKidsMivoBexWikiversityBrowserToolStripMenuItem
        '
        Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem.Name = "AboutKidsMivoBexWikiversityBrowserToolStripMenuItem"
        Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem.Text = "&About Kids MivoBex Bible Browser"
        '
        'KidsMivoBexWebsiteToolStripMenuItem
        '
        Me.KidsMivoBexWebsiteToolStripMenuItem.Name = "KidsMivoBexWebsiteToolStripMenuItem"
        Me.KidsMivoBexWebsiteToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.KidsMivoBexWebsiteToolStripMenuItem.Text = "&Kids MivoBex Website"
        '
        'OldTestamentToolStripMenuItem
        '
        Me.OldTestamentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Genesis, Me.Exodus, Me.Leviticus, Me.Numbers, Me.Deuteronomy, Me.Joshua, Me.Judges, Me.Ruth, Me.Samuels, Me.KingsToolStripMenuItem, Me.ChroniclesToolStripMenuItem, Me.EzraToolStripMenuItem, Me.NehemiahToolStripMenuItem, Me.EstherToolStripMenuItem, Me.JobToolStripMenuItem, Me.PsalmsToolStripMenuItem, Me.ProverbsToolStripMenuItem, Me.EcclesiastesToolStripMenuItem, Me.SongOfSolomonToolStripMenuItem, Me.IsaiahToolStripMenuItem, Me.JeremiahToolStripMenuItem, Me.LamentationsToolStripMenuItem, Me.EzekielToolStripMenuItem, Me.DanielToolStripMenuItem})
        Me.OldTestamentToolStripMenuItem.Name = "OldTestamentToolStripMenuItem"
        Me.OldTestamentToolStripMenuItem.Size = New System.Drawing.Size(97, 20)
        Me.OldTestamentToolStripMenuItem.Text = "&Old Testament"
        '
        'Genesis
        '
        Me.Genesis.Name = "Genesis"
        Me.Genesis.Size = New System.Drawing.Size(166, 22)
        Me.Genesis.Text = "Genesis"
        '
        'Exodus
        '
        Me.Exodus.Name = "Exodus"
        Me.Exodus.Size = New System.Drawing.Size(166, 22)
        Me.Exodus.Text = "Exodus"
        '
        'Leviticus
        '
        Me.Leviticus.Name = "Leviticus"
        Me.Leviticus.Size = New System.Drawing.Size(166, 22)
        Me.Leviticus.Text = "Leviticus"
        '
        'Numbers
        '
        Me.Numbers.Name = "Numbers"
        Me.Numbers.Size = New System.Drawing.Size(166, 22)
        Me.Numbers.Text = "Numbers"
        '
        'Deuteronomy
        '
        Me.Deuteronomy.Name = "Deuteronomy"
        Me.Deuteronomy.Size = New System.Drawing.Size(166, 22)
        Me.Deuteronomy.Text = "Deuteronomy"
        '
        'Joshua
        '
        Me.Joshua.Name = "Joshua"
        Me.Joshua.Size = New System.Drawing.Size(166, 22)
        Me.Joshua.Text = "Joshua"
        '
        'Judges
        '
        Me.Judges.Name = "Judges"
        Me.Judges.Size = New System.Drawing.Size(166, 22)
        Me.Judges.Text = "Judges"
        '
        'Ruth
        '
        Me.Ruth.Name = "Ruth"
        Me.Ruth.Size = New System.Drawing.Size(166, 22)
        Me.Ruth.Text = "Ruth"
        '
        'Samuels
        '
        Me.Samuels.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SamuelToolStripMenuItem1, Me.SamuelToolStripMenuItem2})
        Me.Samuels.Name = "Samuels"
        Me.Samuels.Size = New System.Drawing.Size(166, 22)
        Me.Samuels.Text = "Samuels"
        '
        'SamuelToolStripMenuItem1
        '
        Me.SamuelToolStripMenuItem1.Name = "SamuelToolStripMenuItem1"
        Me.SamuelToolStripMenuItem1.Size = New System.Drawing.Size(122, 22)
        Me.SamuelToolStripMenuItem1.Text = "1 Samuel"
        '
        'SamuelToolStripMenuItem2
        '
        Me.SamuelToolStripMenuItem2.Name = "SamuelToolStripMenuItem2"
        Me.SamuelToolStripMenuItem2.Size = New System.Drawing.Size(122, 22)
        Me.SamuelToolStripMenuItem2.Text = "2 Samuel"
        '
        'KingsToolStripMenuItem
        '
        Me.KingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KingsToolStripMenuItem1, Me.KingsToolStripMenuItem2})
        Me.KingsToolStripMenuItem.Name = "KingsToolStripMenuItem"
        Me.KingsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.KingsToolStripMenuItem.Text = "Kings"
        '
        'KingsToolStripMenuItem1
        '
        Me.KingsToolStripMenuItem1.Name = "KingsToolStripMenuItem1"
        Me.KingsToolStripMenuItem1.Size = New System.Drawing.Size(112, 22)
        Me.KingsToolStripMenuItem1.Text = "1 Kings"
        '
        'KingsToolStripMenuItem2
        '
        Me.KingsToolStripMenuItem2.Name = "KingsToolStripMenuItem2"
        Me.KingsToolStripMenuItem2.Size = New System.Drawing.Size(112, 22)
        Me.KingsToolStripMenuItem2.Text = "2 Kings"
        '
        'ChroniclesToolStripMenuItem
        '
        Me.ChroniclesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChroniclesToolStripMenuItem1, Me.ChroniclesToolStripMenuItem2})
        Me.ChroniclesToolStripMenuItem.Name = "ChroniclesToolStripMenuItem"
        Me.ChroniclesToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ChroniclesToolStripMenuItem.Text = "Chronicles"
        '
        'ChroniclesToolStripMenuItem1
        '
        Me.ChroniclesToolStripMenuItem1.Name = "ChroniclesToolStripMenuItem1"
        Me.ChroniclesToolStripMenuItem1.Size = New System.Drawing.Size(139, 22)
        Me.ChroniclesToolStripMenuItem1.Text = "1 Chronicles"
        '
        'ChroniclesToolStripMenuItem2
        '
        Me.ChroniclesToolStripMenuItem2.Name = "ChroniclesToolStripMenuItem2"
        Me.ChroniclesToolStripMenuItem2.Size = New System.Drawing.Size(139, 22)
        Me.ChroniclesToolStripMenuItem2.Text = "2 Chronicles"
        '
        'EzraToolStripMenuItem
        '
        Me.EzraToolStripMenuItem.Name = "EzraToolStripMenuItem"
        Me.EzraToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.EzraToolStripMenuItem.Text = "Ezra"
        '
        'NehemiahToolStripMenuItem
        '
        Me.NehemiahToolStripMenuItem.Name = "NehemiahToolStripMenuItem"
        Me.NehemiahToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.NehemiahToolStripMenuItem.Text = "Nehemiah"
        '
        'EstherToolStripMenuItem
        '
        Me.EstherToolStripMenuItem.Name = "EstherToolStripMenuItem"
        Me.EstherToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.EstherToolStripMenuItem.Text = "Esther"
        '
        'JobToolStripMenuItem
        '
        Me.JobToolStripMenuItem.Name = "JobToolStripMenuItem"
        Me.JobToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.JobToolStripMenuItem.Text = "Job"
        '
        'PsalmsToolStripMenuItem
        '
        Me.PsalmsToolStripMenuItem.Name = "PsalmsToolStripMenuItem"
        Me.PsalmsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.PsalmsToolStripMenuItem.Text = "Psalms"
        '
        'ProverbsToolStripMenuItem
        '
        Me.ProverbsToolStripMenuItem.Name = "ProverbsToolStripMenuItem"
        Me.ProverbsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ProverbsToolStripMenuItem.Text = "Proverbs"
        '
        'EcclesiastesToolStripMenuItem
        '
        Me.EcclesiastesToolStripMenuItem.Name = "EcclesiastesToolStripMenuItem"
        Me.EcclesiastesToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.EcclesiastesToolStripMenuItem.Text = "Ecclesiastes"
        '
        'SongOfSolomonToolStripMenuItem
        '
        Me.SongOfSolomonToolStripMenuItem.Name = "SongOfSolomonToolStripMenuItem"
        Me.SongOfSolomonToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.SongOfSolomonToolStripMenuItem.Text = "Song of Solomon"
        '
        'IsaiahToolStripMenuItem
        '
        Me.IsaiahToolStripMenuItem.Name = "IsaiahToolStripMenuItem"
        Me.IsaiahToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.IsaiahToolStripMenuItem.Text = "Isaiah"
        '
        'JeremiahToolStripMenuItem
        '
        Me.JeremiahToolStripMenuItem.Name = "JeremiahToolStripMenuItem"
        Me.JeremiahToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.JeremiahToolStripMenuItem.Text = "Jeremiah"
        '
        'LamentationsToolStripMenuItem
        '
        Me.LamentationsToolStripMenuItem.Name = "LamentationsToolStripMenuItem"
        Me.LamentationsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.LamentationsToolStripMenuItem.Text = "Lamentations"
        '
        'EzekielToolStripMenuItem
        '
        Me.EzekielToolStripMenuItem.Name = "EzekielToolStripMenuItem"
        Me.EzekielToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.EzekielToolStripMenuItem.Text = "Ezekiel"
        '
        'DanielToolStripMenuItem
        '
        Me.DanielToolStripMenuItem.Name = "DanielToolStripMenuItem"
        Me.DanielToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.DanielToolStripMenuItem.Text = "Daniel"
        '
        'OldTestamentContToolStripMenuItem
        '
        Me.OldTestamentContToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoseaToolStripMenuItem, Me.JoelToolStripMenuItem, Me.AmosToolStripMenuItem, Me.ObadiahToolStripMenuItem, Me.JonahToolStripMenuItem, Me.MicahToolStripMenuItem, Me.NahumToolStripMenuItem, Me.HabakkukToolStripMenuItem, Me.ZephaniahToolStripMenuItem, Me.HaggaiToolStripMenuItem, Me.ZechariahToolStripMenuItem, Me.MalachiToolStripMenuItem})
        Me.OldTestamentContToolStripMenuItem.Name = "OldTestamentContToolStripMenuItem"
        Me.OldTestamentContToolStripMenuItem.Size = New System.Drawing.Size(132, 20)
        Me.OldTestamentContToolStripMenuItem.Text = "Old &Testament (cont)"
        '
        'HoseaToolStripMenuItem
        '
        Me.HoseaToolStripMenuItem.Name = "HoseaToolStripMenuItem"
        Me.HoseaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HoseaToolStripMenuItem.Text = "Hosea"
        '
        'JoelToolStripMenuItem
        '
        Me.JoelToolStripMenuItem.Name = "JoelToolStripMenuItem"
        Me.JoelToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.JoelToolStripMenuItem.Text = "Joel"
        '
        'AmosToolStripMenuItem
        '
        Me.AmosToolStripMenuItem.Name = "AmosToolStripMenuItem"
        Me.AmosToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AmosToolStripMenuItem.Text = "Amos"
        '
        'ObadiahToolStripMenuItem
        '
        Me.ObadiahToolStripMenuItem.Name = "ObadiahToolStripMenuItem"
        Me.ObadiahToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ObadiahToolStripMenuItem.Text = "Obadiah"
        '
        'JonahToolStripMenuItem
        '
        Me.JonahToolStripMenuItem.Name = "JonahToolStripMenuItem"
        Me.JonahToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.JonahToolStripMenuItem.Text = "Jonah"
        '
        'MicahToolStripMenuItem
        '
        Me.MicahToolStripMenuItem.Name = "MicahToolStripMenuItem"
        Me.MicahToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MicahToolStripMenuItem.Text = "Micah"
        '
        'NahumToolStripMenuItem
        '
        Me.NahumToolStripMenuItem.Name = "NahumToolStripMenuItem"
        Me.NahumToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NahumToolStripMenuItem.Text = "Nahum"
        '
        'HabakkukToolStripMenuItem
        '
        Me.HabakkukToolStripMenuItem.Name = "HabakkukToolStripMenuItem"
        Me.HabakkukToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HabakkukToolStripMenuItem.Text = "Habakkuk"
        '
        'ZephaniahToolStripMenuItem
        '
        Me.ZephaniahToolStripMenuItem.Name = "ZephaniahToolStripMenuItem"
        Me.ZephaniahToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ZephaniahToolStripMenuItem.Text = "Zephaniah"
        '
        'HaggaiToolStripMenuItem
        '
        Me.HaggaiToolStripMenuItem.Name = "HaggaiToolStripMenuItem"
        Me.HaggaiToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HaggaiToolStripMenuItem.Text = "Haggai"
        '
        'ZechariahToolStripMenuItem
        '
        Me.ZechariahToolStripMenuItem.Name = "ZechariahToolStripMenuItem"
        Me.ZechariahToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ZechariahToolStripMenuItem.Text = "Zechariah"
        '
        'MalachiToolStripMenuItem
        '
        Me.MalachiToolStripMenuItem.Name = "MalachiToolStripMenuItem"
        Me.MalachiToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MalachiToolStripMenuItem.Text = "Malachi"
        '
        'NewTestamentToolStripMenuItem
        '
        Me.NewTestamentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MatthewToolStripMenuItem, Me.MarkToolStripMenuItem, Me.LukeToolStripMenuItem, Me.JohnToolStripMenuItem, Me.ActsToolStripMenuItem, Me.RomansToolStripMenuItem, Me.CorinthiansToolStripMenuItem, Me.GalatiansToolStripMenuItem, Me.EphesiansToolStripMenuItem, Me.PhilippiansToolStripMenuItem, Me.ColossiansToolStripMenuItem, Me.ThessaloniansToolStripMenuItem, Me.TimothyToolStripMenuItem, Me.TitusToolStripMenuItem, Me.PhilemonToolStripMenuItem, Me.HebrewsToolStripMenuItem, Me.JamesToolStripMenuItem, Me.PeterToolStripMenuItem, Me.JohnsToolStripMenuItem, Me.JudeToolStripMenuItem, Me.RevelationToolStripMenuItem})
        Me.NewTestamentToolStripMenuItem.Name = "NewTestamentToolStripMenuItem"
        Me.NewTestamentToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.NewTestamentToolStripMenuItem.Text = "&New Testament"
        '
        'MatthewToolStripMenuItem
        '
        Me.MatthewToolStripMenuItem.Name = "MatthewToolStripMenuItem"
        Me.MatthewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MatthewToolStripMenuItem.Text = "Matthew"
        '
        'MarkToolStripMenuItem
        '
        Me.MarkToolStripMenuItem.Name = "MarkToolStripMenuItem"
        Me.MarkToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MarkToolStripMenuItem.Text = "Mark"
        '
        'LukeToolStripMenuItem
        '
        Me.LukeToolStripMenuItem.Name = "LukeToolStripMenuItem"
        Me.LukeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LukeToolStripMenuItem.Text = "Luke"
        '
        'JohnToolStripMenuItem
        '
        Me.JohnToolStripMenuItem.Name = "JohnToolStripMenuItem"
        Me.JohnToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.JohnToolStripMenuItem.Text = "John"
        '
        'ActsToolStripMenuItem
        '
        Me.ActsToolStripMenuItem.Name = "ActsToolStripMenuItem"
        Me.ActsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ActsToolStripMenuItem.Text = "Acts"
        '
        'RomansToolStripMenuItem
        '
        Me.RomansToolStripMenuItem.Name = "RomansToolStripMenuItem"
        Me.RomansToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RomansToolStripMenuItem.Text = "Romans"
        '
        'CorinthiansToolStripMenuItem
        '
        Me.CorinthiansToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CorinthiansToolStripMenuItem1, Me.CorinthiansToolStripMenuItem2})
        Me.CorinthiansToolStripMenuItem.Name = "CorinthiansToolStripMenuItem"
        Me.CorinthiansToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CorinthiansToolStripMenuItem.Text = "Corinthians"
        '
        'CorinthiansToolStripMenuItem1
        '
        Me.CorinthiansToolStripMenuItem1.Name = "CorinthiansToolStripMenuItem1"
        Me.CorinthiansToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.CorinthiansToolStripMenuItem1.Text = "1 Corinthians"
        '
        'CorinthiansToolStripMenuItem2
        '
        Me.CorinthiansToolStripMenuItem2.Name = "CorinthiansToolStripMenuItem2"
        Me.CorinthiansToolStripMenuItem2.Size = New System.Drawing.Size(144, 22)
        Me.CorinthiansToolStripMenuItem2.Text = "2 Corinthians"
        '
        'GalatiansToolStripMenuItem
        '
        Me.GalatiansToolStripMenuItem.Name = "GalatiansToolStripMenuItem"
        Me.GalatiansToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GalatiansToolStripMenuItem.Text = "Galatians"
        '
        'EphesiansToolStripMenuItem
        '
        Me.EphesiansToolStripMenuItem.Name = "EphesiansToolStripMenuItem"
        Me.EphesiansToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.EphesiansToolStripMenuItem.Text = "Ephesians"
        '
        'PhilippiansToolStripMenuItem
        '
        Me.PhilippiansToolStripMenuItem.Name = "PhilippiansToolStripMenuItem"
        Me.PhilippiansToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PhilippiansToolStripMenuItem.Text = "Philippians"
        '
        'ColossiansToolStripMenuItem
        '
        Me.ColossiansToolStripMenuItem.Name = "ColossiansToolStripMenuItem"
        Me.ColossiansToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ColossiansToolStripMenuItem.Text = "Colossians"
        '
        'ThessaloniansToolStripMenuItem
        '
        Me.ThessaloniansToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThessaloniansToolStripMenuItem1, Me.ThessaloniansToolStripMenuItem2})
        Me.ThessaloniansToolStripMenuItem.Name = "ThessaloniansToolStripMenuItem"
        Me.ThessaloniansToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ThessaloniansToolStripMenuItem.Text = "Thessalonians"
        '
        'ThessaloniansToolStripMenuItem1
        '
        Me.ThessaloniansToolStripMenuItem1.Name = "ThessaloniansToolStripMenuItem1"
        Me.ThessaloniansToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.ThessaloniansToolStripMenuItem1.Text = "1 Thessalonians"
        '
        'ThessaloniansToolStripMenuItem2
        '
        Me.ThessaloniansToolStripMenuItem2.Name = "ThessaloniansToolStripMenuItem2"
        Me.ThessaloniansToolStripMenuItem2.Size = New System.Drawing.Size(157, 22)
        Me.ThessaloniansToolStripMenuItem2.Text = "2 Thessalonians"
        '
        'TimothyToolStripMenuItem
        '
        Me.TimothyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TimothyToolStripMenuItem1, Me.TimothyToolStripMenuItem2})
        Me.TimothyToolStripMenuItem.Name = "TimothyToolStripMenuItem"
        Me.TimothyToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TimothyToolStripMenuItem.Text = "Timothys"
        '
        'TimothyToolStripMenuItem1
        '
        Me.TimothyToolStripMenuItem1.Name = "TimothyToolStripMenuItem1"
        Me.TimothyToolStripMenuItem1.Size = New System.Drawing.Size(128, 22)
        Me.TimothyToolStripMenuItem1.Text = "1 Timothy"
        '
        'TimothyToolStripMenuItem2
        '
        Me.TimothyToolStripMenuItem2.Name = "TimothyToolStripMenuItem2"
        Me.TimothyToolStripMenuItem2.Size = New System.Drawing.Size(128, 22)
        Me.TimothyToolStripMenuItem2.Text = "2 Timothy"
        '
        'TitusToolStripMenuItem
        '
        Me.TitusToolStripMenuItem.Name = "TitusToolStripMenuItem"
        Me.TitusToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TitusToolStripMenuItem.Text = "Titus"
        '
        'PhilemonToolStripMenuItem
        '
        Me.PhilemonToolStripMenuItem.Name = "PhilemonToolStripMenuItem"
        Me.PhilemonToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PhilemonToolStripMenuItem.Text = "Philemon"
        '
        'HebrewsToolStripMenuItem
        '
        Me.HebrewsToolStripMenuItem.Name = "HebrewsToolStripMenuItem"
        Me.HebrewsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HebrewsToolStripMenuItem.Text = "Hebrews"
        '
        'JamesToolStripMenuItem
        '
        Me.JamesToolStripMenuItem.Name = "JamesToolStripMenuItem"
        Me.JamesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.JamesToolStripMenuItem.Text = "James"
        '
        'PeterToolStripMenuItem
        '
        Me.PeterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PeterToolStripMenuItem1, Me.PeterToolStripMenuItem2})
        Me.PeterToolStripMenuItem.Name = "PeterToolStripMenuItem"
        Me.PeterToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PeterToolStripMenuItem.Text = "Peters"
        '
        'PeterToolStripMenuItem1
        '
        Me.PeterToolStripMenuItem1.Name = "PeterToolStripMenuItem1"
        Me.PeterToolStripMenuItem1.Size = New System.Drawing.Size(110, 22)
        Me.PeterToolStripMenuItem1.Text = "1 Peter"
        '
        'PeterToolStripMenuItem2
        '
        Me.PeterToolStripMenuItem2.Name = "PeterToolStripMenuItem2"
        Me.PeterToolStripMenuItem2.Size = New System.Drawing.Size(110, 22)
        Me.PeterToolStripMenuItem2.Text = "2 Peter"
        '
        'JohnsToolStripMenuItem
        '
        Me.JohnsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JohnToolStripMenuItem1, Me.JohnToolStripMenuItem2, Me.JohnToolStripMenuItem3})
        Me.JohnsToolStripMenuItem.Name = "JohnsToolStripMenuItem"
        Me.JohnsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.JohnsToolStripMenuItem.Text = "Johns"
        '
        'JohnToolStripMenuItem1
        '
        Me.JohnToolStripMenuItem1.Name = "JohnToolStripMenuItem1"
        Me.JohnToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.JohnToolStripMenuItem1.Text = "1 John"
        '
        'JohnToolStripMenuItem2
        '
        Me.JohnToolStripMenuItem2.Name = "JohnToolStripMenuItem2"
        Me.JohnToolStripMenuItem2.Size = New System.Drawing.Size(108, 22)
        Me.JohnToolStripMenuItem2.Text = "2 John"
        '
        'JohnToolStripMenuItem3
        '
        Me.JohnToolStripMenuItem3.Name = "JohnToolStripMenuItem3"
        Me.JohnToolStripMenuItem3.Size = New System.Drawing.Size(108, 22)
        Me.JohnToolStripMenuItem3.Text = "3 John"
        '
        'JudeToolStripMenuItem
        '
        Me.JudeToolStripMenuItem.Name = "JudeToolStripMenuItem"
        Me.JudeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.JudeToolStripMenuItem.Text = "Jude"
        '
        'RevelationToolStripMenuItem
        '
        Me.RevelationToolStripMenuItem.Name = "RevelationToolStripMenuItem"
        Me.RevelationToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RevelationToolStripMenuItem.Text = "Revelation"
        '
        'wWeb
        '
        Me.wWeb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.wWeb.Location = New System.Drawing.Point(116, 79)
        Me.wWeb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wWeb.Name = "wWeb"
        Me.wWeb.Size = New System.Drawing.Size(851, 591)
        Me.wWeb.TabIndex = 1
        Me.wWeb.Url = New System.Uri("http://www.onlinescripture.com/", System.UriKind.Absolute)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.cmdRefresh)
        Me.GroupBox1.Controls.Add(Me.cmdHome)
        Me.GroupBox1.Controls.Add(Me.cmdStop)
        Me.GroupBox1.Controls.Add(Me.cmdForward)
        Me.GroupBox1.Controls.Add(Me.cmdBack)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(967, 46)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(461, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Loading Progress"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ProgressBar1.Location = New System.Drawing.Point(556, 14)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(399, 23)
        Me.ProgressBar1.TabIndex = 7
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Location = New System.Drawing.Point(336, 14)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(75, 23)
        Me.cmdRefresh.TabIndex = 9
        Me.cmdRefresh.Text = "&Refresh"
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'cmdHome
        '
        Me.cmdHome.Location = New System.Drawing.Point(255, 14)
        Me.cmdHome.Name = "cmdHome"
        Me.cmdHome.Size = New System.Drawing.Size(75, 23)
        Me.cmdHome.TabIndex = 8
        Me.cmdHome.Text = "&Home"
        Me.cmdHome.UseVisualStyleBackColor = True
        '
        'cmdStop
        '
        Me.cmdStop.Location = New System.Drawing.Point(174, 14)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(75, 23)
        Me.cmdStop.TabIndex = 7
        Me.cmdStop.Text = "Sto&p"
        Me.cmdStop.UseVisualStyleBackColor = True
        '
        'cmdForward
        '
        Me.cmdForward.Location = New System.Drawing.Point(93, 14)
        Me.cmdForward.Name = "cmdForward"
        Me.cmdForward.Size = New System.Drawing.Size(75, 23)
        Me.cmdForward.TabIndex = 6
        Me.cmdForward.Text = "For&ward"
        Me.cmdForward.UseVisualStyleBackColor = True
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(12, 14)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(75, 23)
        Me.cmdBack.TabIndex = 5
        Me.cmdBack.Text = "&Back"
        Me.cmdBack.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnChristianAnswers)
        Me.GroupBox2.Controls.Add(Me.btnPromiseKeepers)
        Me.GroupBox2.Controls.Add(Me.btnBillyGraham)
        Me.GroupBox2.Controls.Add(Me.btnSermonSearch)
        Me.GroupBox2.Controls.Add(Me.btnHistory)
        Me.GroupBox2.Controls.Add(Me.btnLexicons)
        Me.GroupBox2.Controls.Add(Me.btnEncyclopedias)
        Me.GroupBox2.Controls.Add(Me.btnDictionaries)
        Me.GroupBox2.Controls.Add(Me.btnConcordances)
        Me.GroupBox2.Controls.Add(Me.btnCommentaries)
        Me.GroupBox2.Controls.Add(Me.btnBlueLetterBible)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 79)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(110, 591)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Quick Links"
        '
        'btnChristianAnswers
        '
        Me.btnChristianAnswers.Location = New System.Drawing.Point(10, 519)
        Me.btnChristianAnswers.Name = "btnChristianAnswers"
        Me.btnChristianAnswers.Size = New System.Drawing.Size(89, 44)
        Me.btnChristianAnswers.TabIndex = 10
        Me.btnChristianAnswers.Text = "Christian Answers"
        Me.btnChristianAnswers.UseVisualStyleBackColor = True
        '
        'btnPromiseKeepers
        '
        Me.btnPromiseKeepers.Location = New System.Drawing.Point(10, 469)
        Me.btnPromiseKeepers.Name = "btnPromiseKeepers"
        Me.btnPromiseKeepers.Size = New System.Drawing.Size(89, 44)
        Me.btnPromiseKeepers.TabIndex = 9
        Me.btnPromiseKeepers.Text = "Promise Keepers"
        Me.btnPromiseKeepers.UseVisualStyleBackColor = True
        '
        'btnBillyGraham
        '
        Me.btnBillyGraham.Location = New System.Drawing.Point(10, 419)
        Me.btnBillyGraham.Name = "btnBillyGraham"
        Me.btnBillyGraham.Size = New System.Drawing.Size(89, 44)
        Me.btnBillyGraham.TabIndex = 8
        Me.btnBillyGraham.Text = "Billy Graham"
        Me.btnBillyGraham.UseVisualStyleBackColor = True
        '
        'btnSermonSearch
        '
        Me.btnSermonSearch.Location = New System.Drawing.Point(10, 369)
        Me.btnSermonSearch.Name = "btnSermonSearch"
        Me.btnSermonSearch.Size = New System.Drawing.Size(89, 44)
        Me.btnSermonSearch.TabIndex = 7
        Me.btnSermonSearch.Text = "Sermon Search"
        Me.btnSermonSearch.UseVisualStyleBackColor = True
        '
        'btnHistory
        '
        Me.btnHistory.Location = New System.Drawing.Point(10, 319)
        Me.btnHistory.Name = "btnHistory"
        Me.btnHistory.Size = New System.Drawing.Size(89, 44)
        Me.btnHistory.TabIndex = 6
        Me.btnHistory.Text = "History"
        Me.btnHistory.UseVisualStyleBackColor = True
        '
        'btnLexicons
        '
        Me.btnLexicons.Location = New System.Drawing.Point(10, 269)
        Me.btnLexicons.Name = "btnLexicons"
        Me.btnLexicons.Size = New System.Drawing.Size(89, 44)
        Me.btnLexicons.TabIndex = 5
        Me.btnLexicons.Text = "Lexicons"
        Me.btnLexicons.UseVisualStyleBackColor = True
        '
        'btnEncyclopedias
        '
        Me.btnEncyclopedias.Location = New System.Drawing.Point(10, 219)
        Me.btnEncyclopedias.Name = "btnEncyclopedias"
        Me.btnEncyclopedias.Size = New System.Drawing.Size(89, 44)
        Me.btnEncyclopedias.TabIndex = 4
        Me.btnEncyclopedias.Text = "Encyclopedias"
        Me.btnEncyclopedias.UseVisualStyleBackColor = True
        '
        'btnDictionaries
        '
        Me.btnDictionaries.Location = New System.Drawing.Point(10, 169)
        Me.btnDictionaries.Name = "btnDictionaries"
        Me.btnDictionaries.Size = New System.Drawing.Size(89, 44)
        Me.btnDictionaries.TabIndex = 3
        Me.btnDictionaries.Text = "Dictionaries"
        Me.btnDictionaries.UseVisualStyleBackColor = True
        '
        'btnConcordances
        '
        Me.btnConcordances.Location = New System.Drawing.Point(10, 119)
        Me.btnConcordances.Name = "btnConcordances"
        Me.btnConcordances.Size = New System.Drawing.Size(89, 44)
        Me.btnConcordances.TabIndex = 2
        Me.btnConcordances.Text = "Concordances"
        Me.btnConcordances.UseVisualStyleBackColor = True
        '
        'btnCommentaries
        '
        Me.btnCommentaries.Location = New System.Drawing.Point(10, 69)
        Me.btnCommentaries.Name = "btnCommentaries"
        Me.btnCommentaries.Size = New System.Drawing.Size(89, 44)
        Me.btnCommentaries.TabIndex = 1
        Me.btnCommentaries.Text = "Commentaries"
        Me.btnCommentaries.UseVisualStyleBackColor = True
        '
        'btnBlueLetterBible
        '
        Me.btnBlueLetterBible.Location = New System.Drawing.Point(10, 19)
        Me.btnBlueLetterBible.Name = "btnBlueLetterBible"
        Me.btnBlueLetterBible.Size = New System.Drawing.Size(89, 44)
        Me.btnBlueLetterBible.TabIndex = 0
        Me.btnBlueLetterBible.Text = "Blue Letter Bible"
        Me.btnBlueLetterBible.UseVisualStyleBackColor = True
        '
        'lbCaption
        '
        Me.lbCaption.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbCaption.AutoSize = True
        Me.lbCaption.Location = New System.Drawing.Point(461, 8)
        Me.lbCaption.Name = "lbCaption"
        Me.lbCaption.Size = New System.Drawing.Size(45, 13)
        Me.lbCaption.TabIndex = 4
        Me.lbCaption.Text = "Address"
        '
        'cboURL
        '
        Me.cboURL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboURL.FormattingEnabled = True
        Me.cboURL.Location = New System.Drawing.Point(556, 2)
        Me.cboURL.Name = "cboURL"
        Me.cboURL.Size = New System.Drawing.Size(318, 21)
        Me.cboURL.TabIndex = 5
        '
        'cmdGo
        '
        Me.cmdGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGo.Location = New System.Drawing.Point(880, 2)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(75, 19)
        Me.cmdGo.TabIndex = 6
        Me.cmdGo.Text = "Go!"
        Me.cmdGo.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 673)
        Me.Controls.Add(Me.cmdGo)
        Me.Controls.Add(Me.cboURL)
        Me.Controls.Add(Me.lbCaption)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.wWeb)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kids MivoBex Bible Browser"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutKidsMivoBexWikiversityBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsMivoBexWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wWeb As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents cmdForward As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents lbCaption As System.Windows.Forms.Label
    Friend WithEvents cmdHome As System.Windows.Forms.Button
    Friend WithEvents cboURL As System.Windows.Forms.ComboBox
    Friend WithEvents cmdGo As System.Windows.Forms.Button
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnChristianAnswers As System.Windows.Forms.Button
    Friend WithEvents btnPromiseKeepers As System.Windows.Forms.Button
    Friend WithEvents btnBillyGraham As System.Windows.Forms.Button
    Friend WithEvents btnSermonSearch As System.Windows.Forms.Button
    Friend WithEvents btnHistory As System.Windows.Forms.Button
    Friend WithEvents btnLexicons As System.Windows.Forms.Button
    Friend WithEvents btnEncyclopedias As System.Windows.Forms.Button
    Friend WithEvents btnDictionaries As System.Windows.Forms.Button
    Friend WithEvents btnConcordances As System.Windows.Forms.Button
    Friend WithEvents btnCommentaries As System.Windows.Forms.Button
    Friend WithEvents btnBlueLetterBible As System.Windows.Forms.Button
    Friend WithEvents OldTestamentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Genesis As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Exodus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Leviticus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Numbers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Deuteronomy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Joshua As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Judges As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ruth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Samuels As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OldTestamentContToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChroniclesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EzraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NehemiahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JobToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PsalmsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProverbsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EcclesiastesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SongOfSolomonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IsaiahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JeremiahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EzekielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DanielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HoseaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JoelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewTestamentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObadiahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JonahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NahumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HabakkukToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZephaniahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MalachiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MatthewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LukeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JohnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RomansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorinthiansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorinthiansToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GalatiansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EphesiansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhilippiansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColossiansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThessaloniansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimothyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhilemonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HebrewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JamesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeterToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JohnsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JohnToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JohnToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JohnToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JudeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevelationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SamuelToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SamuelToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KingsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KingsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChroniclesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChroniclesToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorinthiansToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThessaloniansToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThessaloniansToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimothyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimothyToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LamentationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HaggaiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZechariahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
