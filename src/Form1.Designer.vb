Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab1 = New System.Windows.Forms.TabControl()
        Me.TabP1 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnExtT1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dgBanpaDB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsBanpaDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPartDB = New FenreVik.dsPartDB()
        Me.BtnCan4 = New System.Windows.Forms.Button()
        Me.BtnEdit4 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnCan1 = New System.Windows.Forms.Button()
        Me.BtnEdit1 = New System.Windows.Forms.Button()
        Me.dgBampaBetuchyousyoku = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsBampaBetuchyousyoku = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtnCan2 = New System.Windows.Forms.Button()
        Me.BtnEdit2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgBampaJyoukenDB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsBampaJyoukenDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BtnCan3 = New System.Windows.Forms.Button()
        Me.BtnEdit3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgBampaTantaiDB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsBampaTantaiDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabP2 = New System.Windows.Forms.TabPage()
        Me.BtnExtT2 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.BtnCanFuka5 = New System.Windows.Forms.Button()
        Me.BtnEditFuka5 = New System.Windows.Forms.Button()
        Me.DgBoothDB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsBoothDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.BtnCanFuka4 = New System.Windows.Forms.Button()
        Me.BtnEditFuka4 = New System.Windows.Forms.Button()
        Me.DgWaxDB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsWaxDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.BtnCanFuka3 = New System.Windows.Forms.Button()
        Me.BtnEditFuka3 = New System.Windows.Forms.Button()
        Me.DgSeelingDB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsSeelingDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.BtnCanFuka2 = New System.Windows.Forms.Button()
        Me.BtnEditFuka2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DgSutoraip = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsSutoraip = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.BtnCanFuka1 = New System.Windows.Forms.Button()
        Me.BtnEditFuka1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DgSasyuDB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsSasyuDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BtnCanFuka6 = New System.Windows.Forms.Button()
        Me.BtnEditFuka6 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DgM_2Tone = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsM_2Tone = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabP3 = New System.Windows.Forms.TabPage()
        Me.BtnExtT3 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.BtnCanNai1 = New System.Windows.Forms.Button()
        Me.BtnEditNai1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DgNaibanPaintDB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsNaibanPaintDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.BtnCanNai2 = New System.Windows.Forms.Button()
        Me.BtnEditNai2 = New System.Windows.Forms.Button()
        Me.DgTeiInpeiDB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsTeiInpeiDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.BtnCanNai3 = New System.Windows.Forms.Button()
        Me.BtnEditNai3 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DgSoridTone = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsSoridTone = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.BtnCanNai4 = New System.Windows.Forms.Button()
        Me.BtnEditNai4 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DgPZairyohi = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsPZairyohi = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.BtnCanNai5 = New System.Windows.Forms.Button()
        Me.BtnEditNai5 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DgZairyo_warimasi = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsZairyo_warimasi = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.BtnCanNai6 = New System.Windows.Forms.Button()
        Me.BtnEditNai6 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DgM_KihonSisu = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsM_KihonSisu = New System.Windows.Forms.BindingSource(Me.components)
        Me.taBampaBetuchyousyoku = New FenreVik.dsPartDBTableAdapters.BampaBetuchyousyokuTableAdapter()
        Me.taManager = New FenreVik.dsPartDBTableAdapters.TableAdapterManager()
        Me.taBampaJyoukenDB = New FenreVik.dsPartDBTableAdapters.BampaJyoukenDBTableAdapter()
        Me.taBampaTantaiDB = New FenreVik.dsPartDBTableAdapters.BampaTantaiDBTableAdapter()
        Me.taBanpaDB = New FenreVik.dsPartDBTableAdapters.BanpaDBTableAdapter()
        Me.TaM_2Tone = New FenreVik.dsPartDBTableAdapters.M_2ToneTableAdapter()
        Me.TaSasyuDB = New FenreVik.dsPartDBTableAdapters.SasyuDBTableAdapter()
        Me.TaSutoraip = New FenreVik.dsPartDBTableAdapters.SutoraipTableAdapter()
        Me.TaSeelingDB = New FenreVik.dsPartDBTableAdapters.SeelingDBTableAdapter()
        Me.TaWaxDB = New FenreVik.dsPartDBTableAdapters.WaxDBTableAdapter()
        Me.TaBoothDB = New FenreVik.dsPartDBTableAdapters.BoothDBTableAdapter()
        Me.TaNaibanPaintDB = New FenreVik.dsPartDBTableAdapters.NaibanPaintDBTableAdapter()
        Me.TaM_KihonSisu = New FenreVik.dsPartDBTableAdapters.M_KihonSisuTableAdapter()
        Me.TaTeiInpeiDB = New FenreVik.dsPartDBTableAdapters.TeiInpeiDBTableAdapter()
        Me.TaSoridTone = New FenreVik.dsPartDBTableAdapters.SoridToneTableAdapter()
        Me.TaZairyo_warimasi = New FenreVik.dsPartDBTableAdapters.Zairyo_warimasiTableAdapter()
        Me.TaPZairyohi = New FenreVik.dsPartDBTableAdapters.PZairyohiTableAdapter()
        Me.Tab1.SuspendLayout()
        Me.TabP1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.dgBanpaDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBanpaDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPartDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgBampaBetuchyousyoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBampaBetuchyousyoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.dgBampaJyoukenDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBampaJyoukenDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.dgBampaTantaiDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBampaTantaiDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabP2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.DgBoothDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsBoothDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.DgWaxDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsWaxDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.DgSeelingDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsSeelingDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.DgSutoraip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsSutoraip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.DgSasyuDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsSasyuDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.DgM_2Tone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsM_2Tone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabP3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.DgNaibanPaintDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsNaibanPaintDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.DgTeiInpeiDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsTeiInpeiDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.DgSoridTone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsSoridTone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.DgPZairyohi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsPZairyohi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.DgZairyo_warimasi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsZairyo_warimasi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.DgM_KihonSisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsM_KihonSisu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.TabP1)
        Me.Tab1.Controls.Add(Me.TabP2)
        Me.Tab1.Controls.Add(Me.TabP3)
        Me.Tab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab1.Location = New System.Drawing.Point(0, 0)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.SelectedIndex = 0
        Me.Tab1.Size = New System.Drawing.Size(1385, 789)
        Me.Tab1.TabIndex = 0
        '
        'TabP1
        '
        Me.TabP1.AutoScroll = True
        Me.TabP1.Controls.Add(Me.Label4)
        Me.TabP1.Controls.Add(Me.BtnExtT1)
        Me.TabP1.Controls.Add(Me.Panel4)
        Me.TabP1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabP1.Location = New System.Drawing.Point(4, 22)
        Me.TabP1.Name = "TabP1"
        Me.TabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP1.Size = New System.Drawing.Size(1377, 763)
        Me.TabP1.TabIndex = 0
        Me.TabP1.Text = "バンパー"
        Me.TabP1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 708)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(420, 46)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "この画面では、データベース""PartDB""内のﾊﾞﾝﾊﾟｰ塗装数値テーブルを編集します。必ず、バックア" &
    "ップを取った後に編集してください。"
        '
        'BtnExtT1
        '
        Me.BtnExtT1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExtT1.Location = New System.Drawing.Point(1255, 708)
        Me.BtnExtT1.Name = "BtnExtT1"
        Me.BtnExtT1.Size = New System.Drawing.Size(97, 33)
        Me.BtnExtT1.TabIndex = 13
        Me.BtnExtT1.Text = "閉じる"
        Me.BtnExtT1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.dgBanpaDB)
        Me.Panel4.Controls.Add(Me.BtnCan4)
        Me.Panel4.Controls.Add(Me.BtnEdit4)
        Me.Panel4.Location = New System.Drawing.Point(587, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(765, 680)
        Me.Panel4.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Location = New System.Drawing.Point(688, 619)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(4)
        Me.Label12.Size = New System.Drawing.Size(63, 49)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "作業項目　X：交換　S：修理"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 12)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "バンパー"
        '
        'dgBanpaDB
        '
        Me.dgBanpaDB.AllowUserToAddRows = False
        Me.dgBanpaDB.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgBanpaDB.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgBanpaDB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgBanpaDB.AutoGenerateColumns = False
        Me.dgBanpaDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBanpaDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.dgBanpaDB.DataSource = Me.bsBanpaDB
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgBanpaDB.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgBanpaDB.Location = New System.Drawing.Point(3, 17)
        Me.dgBanpaDB.MultiSelect = False
        Me.dgBanpaDB.Name = "dgBanpaDB"
        Me.dgBanpaDB.RowHeadersWidth = 21
        Me.dgBanpaDB.RowTemplate.Height = 21
        Me.dgBanpaDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBanpaDB.Size = New System.Drawing.Size(665, 658)
        Me.dgBanpaDB.TabIndex = 6
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "BmpNo"
        Me.DataGridViewTextBoxColumn11.HeaderText = "No"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Sagyo"
        Me.DataGridViewTextBoxColumn12.HeaderText = "作業"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Syasyu"
        Me.DataGridViewTextBoxColumn13.HeaderText = "車種"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Syokusyu"
        Me.DataGridViewTextBoxColumn14.HeaderText = "色種"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Naiyou"
        Me.DataGridViewTextBoxColumn15.HeaderText = "内容"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn16.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'bsBanpaDB
        '
        Me.bsBanpaDB.DataMember = "BanpaDB"
        Me.bsBanpaDB.DataSource = Me.DsPartDB
        '
        'DsPartDB
        '
        Me.DsPartDB.DataSetName = "dsPartDB"
        Me.DsPartDB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnCan4
        '
        Me.BtnCan4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCan4.Location = New System.Drawing.Point(687, 65)
        Me.BtnCan4.Name = "BtnCan4"
        Me.BtnCan4.Size = New System.Drawing.Size(64, 33)
        Me.BtnCan4.TabIndex = 11
        Me.BtnCan4.Text = "Cancel"
        Me.BtnCan4.UseVisualStyleBackColor = True
        '
        'BtnEdit4
        '
        Me.BtnEdit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEdit4.Location = New System.Drawing.Point(687, 12)
        Me.BtnEdit4.Name = "BtnEdit4"
        Me.BtnEdit4.Size = New System.Drawing.Size(64, 33)
        Me.BtnEdit4.TabIndex = 10
        Me.BtnEdit4.Text = "更　新"
        Me.BtnEdit4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(562, 680)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BtnCan1)
        Me.Panel1.Controls.Add(Me.BtnEdit1)
        Me.Panel1.Controls.Add(Me.dgBampaBetuchyousyoku)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(556, 218)
        Me.Panel1.TabIndex = 0
        '
        'BtnCan1
        '
        Me.BtnCan1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCan1.Location = New System.Drawing.Point(478, 78)
        Me.BtnCan1.Name = "BtnCan1"
        Me.BtnCan1.Size = New System.Drawing.Size(64, 33)
        Me.BtnCan1.TabIndex = 9
        Me.BtnCan1.Text = "Cancel"
        Me.BtnCan1.UseVisualStyleBackColor = True
        '
        'BtnEdit1
        '
        Me.BtnEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEdit1.Location = New System.Drawing.Point(478, 24)
        Me.BtnEdit1.Name = "BtnEdit1"
        Me.BtnEdit1.Size = New System.Drawing.Size(64, 33)
        Me.BtnEdit1.TabIndex = 8
        Me.BtnEdit1.Text = "更　新"
        Me.BtnEdit1.UseVisualStyleBackColor = True
        '
        'dgBampaBetuchyousyoku
        '
        Me.dgBampaBetuchyousyoku.AllowUserToAddRows = False
        Me.dgBampaBetuchyousyoku.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgBampaBetuchyousyoku.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgBampaBetuchyousyoku.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgBampaBetuchyousyoku.AutoGenerateColumns = False
        Me.dgBampaBetuchyousyoku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBampaBetuchyousyoku.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgBampaBetuchyousyoku.DataSource = Me.bsBampaBetuchyousyoku
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgBampaBetuchyousyoku.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgBampaBetuchyousyoku.Location = New System.Drawing.Point(5, 24)
        Me.dgBampaBetuchyousyoku.MultiSelect = False
        Me.dgBampaBetuchyousyoku.Name = "dgBampaBetuchyousyoku"
        Me.dgBampaBetuchyousyoku.RowHeadersWidth = 21
        Me.dgBampaBetuchyousyoku.RowTemplate.Height = 21
        Me.dgBampaBetuchyousyoku.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBampaBetuchyousyoku.Size = New System.Drawing.Size(455, 187)
        Me.dgBampaBetuchyousyoku.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BetuP"
        Me.DataGridViewTextBoxColumn1.HeaderText = "No"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Iro"
        Me.DataGridViewTextBoxColumn2.HeaderText = "色"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "sisu1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "数値1"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "sisu2"
        Me.DataGridViewTextBoxColumn4.HeaderText = "数値2"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'bsBampaBetuchyousyoku
        '
        Me.bsBampaBetuchyousyoku.DataMember = "BampaBetuchyousyoku"
        Me.bsBampaBetuchyousyoku.DataSource = Me.DsPartDB
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "バンパー別調色割増"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.BtnCan2)
        Me.Panel2.Controls.Add(Me.BtnEdit2)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.dgBampaJyoukenDB)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 227)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(556, 218)
        Me.Panel2.TabIndex = 1
        '
        'BtnCan2
        '
        Me.BtnCan2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCan2.Location = New System.Drawing.Point(478, 78)
        Me.BtnCan2.Name = "BtnCan2"
        Me.BtnCan2.Size = New System.Drawing.Size(64, 33)
        Me.BtnCan2.TabIndex = 11
        Me.BtnCan2.Text = "Cancel"
        Me.BtnCan2.UseVisualStyleBackColor = True
        '
        'BtnEdit2
        '
        Me.BtnEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEdit2.Location = New System.Drawing.Point(478, 25)
        Me.BtnEdit2.Name = "BtnEdit2"
        Me.BtnEdit2.Size = New System.Drawing.Size(64, 33)
        Me.BtnEdit2.TabIndex = 10
        Me.BtnEdit2.Text = "更　新"
        Me.BtnEdit2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "バンパー条件"
        '
        'dgBampaJyoukenDB
        '
        Me.dgBampaJyoukenDB.AllowUserToAddRows = False
        Me.dgBampaJyoukenDB.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgBampaJyoukenDB.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgBampaJyoukenDB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgBampaJyoukenDB.AutoGenerateColumns = False
        Me.dgBampaJyoukenDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBampaJyoukenDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.dgBampaJyoukenDB.DataSource = Me.bsBampaJyoukenDB
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgBampaJyoukenDB.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgBampaJyoukenDB.Location = New System.Drawing.Point(5, 25)
        Me.dgBampaJyoukenDB.MultiSelect = False
        Me.dgBampaJyoukenDB.Name = "dgBampaJyoukenDB"
        Me.dgBampaJyoukenDB.RowHeadersWidth = 21
        Me.dgBampaJyoukenDB.RowTemplate.Height = 21
        Me.dgBampaJyoukenDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBampaJyoukenDB.Size = New System.Drawing.Size(455, 187)
        Me.dgBampaJyoukenDB.TabIndex = 2
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BPNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "No"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Ku"
        Me.DataGridViewTextBoxColumn6.HeaderText = "区分"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn7.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'bsBampaJyoukenDB
        '
        Me.bsBampaJyoukenDB.DataMember = "BampaJyoukenDB"
        Me.bsBampaJyoukenDB.DataSource = Me.DsPartDB
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.BtnCan3)
        Me.Panel3.Controls.Add(Me.BtnEdit3)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.dgBampaTantaiDB)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 451)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(556, 226)
        Me.Panel3.TabIndex = 2
        '
        'BtnCan3
        '
        Me.BtnCan3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCan3.Location = New System.Drawing.Point(478, 86)
        Me.BtnCan3.Name = "BtnCan3"
        Me.BtnCan3.Size = New System.Drawing.Size(64, 33)
        Me.BtnCan3.TabIndex = 11
        Me.BtnCan3.Text = "Cancel"
        Me.BtnCan3.UseVisualStyleBackColor = True
        '
        'BtnEdit3
        '
        Me.BtnEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEdit3.Location = New System.Drawing.Point(478, 30)
        Me.BtnEdit3.Name = "BtnEdit3"
        Me.BtnEdit3.Size = New System.Drawing.Size(64, 33)
        Me.BtnEdit3.TabIndex = 10
        Me.BtnEdit3.Text = "更　新"
        Me.BtnEdit3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "バンパー単体作業割増"
        '
        'dgBampaTantaiDB
        '
        Me.dgBampaTantaiDB.AllowUserToAddRows = False
        Me.dgBampaTantaiDB.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgBampaTantaiDB.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgBampaTantaiDB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgBampaTantaiDB.AutoGenerateColumns = False
        Me.dgBampaTantaiDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBampaTantaiDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.dgBampaTantaiDB.DataSource = Me.bsBampaTantaiDB
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgBampaTantaiDB.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgBampaTantaiDB.Location = New System.Drawing.Point(5, 30)
        Me.dgBampaTantaiDB.MultiSelect = False
        Me.dgBampaTantaiDB.Name = "dgBampaTantaiDB"
        Me.dgBampaTantaiDB.RowHeadersWidth = 21
        Me.dgBampaTantaiDB.RowTemplate.Height = 21
        Me.dgBampaTantaiDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBampaTantaiDB.Size = New System.Drawing.Size(455, 187)
        Me.dgBampaTantaiDB.TabIndex = 4
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "BPTNo"
        Me.DataGridViewTextBoxColumn8.HeaderText = "No"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Colr"
        Me.DataGridViewTextBoxColumn9.HeaderText = "塗装"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn10.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'bsBampaTantaiDB
        '
        Me.bsBampaTantaiDB.DataMember = "BampaTantaiDB"
        Me.bsBampaTantaiDB.DataSource = Me.DsPartDB
        '
        'TabP2
        '
        Me.TabP2.AutoScroll = True
        Me.TabP2.Controls.Add(Me.BtnExtT2)
        Me.TabP2.Controls.Add(Me.Label13)
        Me.TabP2.Controls.Add(Me.TableLayoutPanel2)
        Me.TabP2.Controls.Add(Me.Panel5)
        Me.TabP2.Location = New System.Drawing.Point(4, 22)
        Me.TabP2.Name = "TabP2"
        Me.TabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP2.Size = New System.Drawing.Size(1377, 763)
        Me.TabP2.TabIndex = 1
        Me.TabP2.Text = "付加指数"
        Me.TabP2.UseVisualStyleBackColor = True
        '
        'BtnExtT2
        '
        Me.BtnExtT2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExtT2.Location = New System.Drawing.Point(1254, 712)
        Me.BtnExtT2.Name = "BtnExtT2"
        Me.BtnExtT2.Size = New System.Drawing.Size(97, 33)
        Me.BtnExtT2.TabIndex = 16
        Me.BtnExtT2.Text = "閉じる"
        Me.BtnExtT2.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 712)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(420, 46)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "この画面では、データベース""PartDB""内のﾊﾞﾝﾊﾟｰ塗装数値テーブルを編集します。必ず、バックア" &
    "ップを取った後に編集してください。"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel15, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel14, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel11, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel9, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel6, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(657, 697)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel15
        '
        Me.Panel15.AutoScroll = True
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.BtnCanFuka5)
        Me.Panel15.Controls.Add(Me.BtnEditFuka5)
        Me.Panel15.Controls.Add(Me.DgBoothDB)
        Me.Panel15.Controls.Add(Me.Label8)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(3, 589)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(651, 105)
        Me.Panel15.TabIndex = 19
        '
        'BtnCanFuka5
        '
        Me.BtnCanFuka5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanFuka5.Location = New System.Drawing.Point(569, 63)
        Me.BtnCanFuka5.Name = "BtnCanFuka5"
        Me.BtnCanFuka5.Size = New System.Drawing.Size(64, 27)
        Me.BtnCanFuka5.TabIndex = 15
        Me.BtnCanFuka5.Text = "Cancel"
        Me.BtnCanFuka5.UseVisualStyleBackColor = True
        '
        'BtnEditFuka5
        '
        Me.BtnEditFuka5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditFuka5.Location = New System.Drawing.Point(569, 17)
        Me.BtnEditFuka5.Name = "BtnEditFuka5"
        Me.BtnEditFuka5.Size = New System.Drawing.Size(64, 27)
        Me.BtnEditFuka5.TabIndex = 14
        Me.BtnEditFuka5.Text = "更　新"
        Me.BtnEditFuka5.UseVisualStyleBackColor = True
        '
        'DgBoothDB
        '
        Me.DgBoothDB.AllowUserToAddRows = False
        Me.DgBoothDB.AllowUserToDeleteRows = False
        Me.DgBoothDB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DgBoothDB.AutoGenerateColumns = False
        Me.DgBoothDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgBoothDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.DgBoothDB.DataSource = Me.BsBoothDB
        Me.DgBoothDB.Location = New System.Drawing.Point(6, 17)
        Me.DgBoothDB.MultiSelect = False
        Me.DgBoothDB.Name = "DgBoothDB"
        Me.DgBoothDB.RowHeadersWidth = 20
        Me.DgBoothDB.RowTemplate.Height = 21
        Me.DgBoothDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgBoothDB.Size = New System.Drawing.Size(300, 74)
        Me.DgBoothDB.TabIndex = 2
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "BoothNo"
        Me.DataGridViewTextBoxColumn31.HeaderText = "No"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn32.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'BsBoothDB
        '
        Me.BsBoothDB.DataMember = "BoothDB"
        Me.BsBoothDB.DataSource = Me.DsPartDB
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "ブース加算"
        '
        'Panel14
        '
        Me.Panel14.AutoScroll = True
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.BtnCanFuka4)
        Me.Panel14.Controls.Add(Me.BtnEditFuka4)
        Me.Panel14.Controls.Add(Me.DgWaxDB)
        Me.Panel14.Controls.Add(Me.Label7)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(3, 479)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(651, 104)
        Me.Panel14.TabIndex = 18
        '
        'BtnCanFuka4
        '
        Me.BtnCanFuka4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanFuka4.Location = New System.Drawing.Point(569, 64)
        Me.BtnCanFuka4.Name = "BtnCanFuka4"
        Me.BtnCanFuka4.Size = New System.Drawing.Size(64, 27)
        Me.BtnCanFuka4.TabIndex = 15
        Me.BtnCanFuka4.Text = "Cancel"
        Me.BtnCanFuka4.UseVisualStyleBackColor = True
        '
        'BtnEditFuka4
        '
        Me.BtnEditFuka4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditFuka4.Location = New System.Drawing.Point(569, 18)
        Me.BtnEditFuka4.Name = "BtnEditFuka4"
        Me.BtnEditFuka4.Size = New System.Drawing.Size(64, 27)
        Me.BtnEditFuka4.TabIndex = 14
        Me.BtnEditFuka4.Text = "更　新"
        Me.BtnEditFuka4.UseVisualStyleBackColor = True
        '
        'DgWaxDB
        '
        Me.DgWaxDB.AllowUserToAddRows = False
        Me.DgWaxDB.AllowUserToDeleteRows = False
        Me.DgWaxDB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DgWaxDB.AutoGenerateColumns = False
        Me.DgWaxDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgWaxDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.DgWaxDB.DataSource = Me.BsWaxDB
        Me.DgWaxDB.Location = New System.Drawing.Point(6, 18)
        Me.DgWaxDB.MultiSelect = False
        Me.DgWaxDB.Name = "DgWaxDB"
        Me.DgWaxDB.RowHeadersWidth = 20
        Me.DgWaxDB.RowTemplate.Height = 21
        Me.DgWaxDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgWaxDB.Size = New System.Drawing.Size(300, 73)
        Me.DgWaxDB.TabIndex = 2
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "WaxNo"
        Me.DataGridViewTextBoxColumn29.HeaderText = "WaxNo"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn30.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'BsWaxDB
        '
        Me.BsWaxDB.DataMember = "WaxDB"
        Me.BsWaxDB.DataSource = Me.DsPartDB
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(24, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "ワックス"
        '
        'Panel11
        '
        Me.Panel11.AutoScroll = True
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.BtnCanFuka3)
        Me.Panel11.Controls.Add(Me.BtnEditFuka3)
        Me.Panel11.Controls.Add(Me.DgSeelingDB)
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(3, 369)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(651, 104)
        Me.Panel11.TabIndex = 17
        '
        'BtnCanFuka3
        '
        Me.BtnCanFuka3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanFuka3.Location = New System.Drawing.Point(569, 64)
        Me.BtnCanFuka3.Name = "BtnCanFuka3"
        Me.BtnCanFuka3.Size = New System.Drawing.Size(64, 27)
        Me.BtnCanFuka3.TabIndex = 13
        Me.BtnCanFuka3.Text = "Cancel"
        Me.BtnCanFuka3.UseVisualStyleBackColor = True
        '
        'BtnEditFuka3
        '
        Me.BtnEditFuka3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditFuka3.Location = New System.Drawing.Point(569, 18)
        Me.BtnEditFuka3.Name = "BtnEditFuka3"
        Me.BtnEditFuka3.Size = New System.Drawing.Size(64, 27)
        Me.BtnEditFuka3.TabIndex = 12
        Me.BtnEditFuka3.Text = "更　新"
        Me.BtnEditFuka3.UseVisualStyleBackColor = True
        '
        'DgSeelingDB
        '
        Me.DgSeelingDB.AllowUserToAddRows = False
        Me.DgSeelingDB.AllowUserToDeleteRows = False
        Me.DgSeelingDB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DgSeelingDB.AutoGenerateColumns = False
        Me.DgSeelingDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgSeelingDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.DgSeelingDB.DataSource = Me.BsSeelingDB
        Me.DgSeelingDB.Location = New System.Drawing.Point(6, 18)
        Me.DgSeelingDB.MultiSelect = False
        Me.DgSeelingDB.Name = "DgSeelingDB"
        Me.DgSeelingDB.RowHeadersWidth = 20
        Me.DgSeelingDB.RowTemplate.Height = 21
        Me.DgSeelingDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgSeelingDB.Size = New System.Drawing.Size(300, 73)
        Me.DgSeelingDB.TabIndex = 2
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SheelingNo"
        Me.DataGridViewTextBoxColumn27.HeaderText = "No"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn28.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'BsSeelingDB
        '
        Me.BsSeelingDB.DataMember = "SeelingDB"
        Me.BsSeelingDB.DataSource = Me.DsPartDB
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "シーリング"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.BtnCanFuka2)
        Me.Panel9.Controls.Add(Me.BtnEditFuka2)
        Me.Panel9.Controls.Add(Me.Label9)
        Me.Panel9.Controls.Add(Me.DgSutoraip)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(3, 186)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(651, 177)
        Me.Panel9.TabIndex = 16
        '
        'BtnCanFuka2
        '
        Me.BtnCanFuka2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanFuka2.Location = New System.Drawing.Point(569, 71)
        Me.BtnCanFuka2.Name = "BtnCanFuka2"
        Me.BtnCanFuka2.Size = New System.Drawing.Size(64, 33)
        Me.BtnCanFuka2.TabIndex = 13
        Me.BtnCanFuka2.Text = "Cancel"
        Me.BtnCanFuka2.UseVisualStyleBackColor = True
        '
        'BtnEditFuka2
        '
        Me.BtnEditFuka2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditFuka2.Location = New System.Drawing.Point(569, 15)
        Me.BtnEditFuka2.Name = "BtnEditFuka2"
        Me.BtnEditFuka2.Size = New System.Drawing.Size(64, 33)
        Me.BtnEditFuka2.TabIndex = 12
        Me.BtnEditFuka2.Text = "更　新"
        Me.BtnEditFuka2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "ストライプ"
        '
        'DgSutoraip
        '
        Me.DgSutoraip.AllowUserToAddRows = False
        Me.DgSutoraip.AllowUserToDeleteRows = False
        Me.DgSutoraip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DgSutoraip.AutoGenerateColumns = False
        Me.DgSutoraip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgSutoraip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.DgSutoraip.DataSource = Me.BsSutoraip
        Me.DgSutoraip.Location = New System.Drawing.Point(7, 15)
        Me.DgSutoraip.MultiSelect = False
        Me.DgSutoraip.Name = "DgSutoraip"
        Me.DgSutoraip.RowHeadersWidth = 20
        Me.DgSutoraip.RowTemplate.Height = 21
        Me.DgSutoraip.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgSutoraip.Size = New System.Drawing.Size(463, 154)
        Me.DgSutoraip.TabIndex = 2
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "SutoraipNo"
        Me.DataGridViewTextBoxColumn24.HeaderText = "No"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Mai"
        Me.DataGridViewTextBoxColumn25.HeaderText = "枚数"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Sisu"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'BsSutoraip
        '
        Me.BsSutoraip.DataMember = "Sutoraip"
        Me.BsSutoraip.DataSource = Me.DsPartDB
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.BtnCanFuka1)
        Me.Panel6.Controls.Add(Me.BtnEditFuka1)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.DgSasyuDB)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(651, 177)
        Me.Panel6.TabIndex = 15
        '
        'BtnCanFuka1
        '
        Me.BtnCanFuka1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanFuka1.Location = New System.Drawing.Point(569, 69)
        Me.BtnCanFuka1.Name = "BtnCanFuka1"
        Me.BtnCanFuka1.Size = New System.Drawing.Size(64, 33)
        Me.BtnCanFuka1.TabIndex = 11
        Me.BtnCanFuka1.Text = "Cancel"
        Me.BtnCanFuka1.UseVisualStyleBackColor = True
        '
        'BtnEditFuka1
        '
        Me.BtnEditFuka1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditFuka1.Location = New System.Drawing.Point(569, 15)
        Me.BtnEditFuka1.Name = "BtnEditFuka1"
        Me.BtnEditFuka1.Size = New System.Drawing.Size(64, 33)
        Me.BtnEditFuka1.TabIndex = 10
        Me.BtnEditFuka1.Text = "更　新"
        Me.BtnEditFuka1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "ドアサッシュ"
        '
        'DgSasyuDB
        '
        Me.DgSasyuDB.AllowUserToAddRows = False
        Me.DgSasyuDB.AllowUserToDeleteRows = False
        Me.DgSasyuDB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DgSasyuDB.AutoGenerateColumns = False
        Me.DgSasyuDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgSasyuDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.DgSasyuDB.DataSource = Me.BsSasyuDB
        Me.DgSasyuDB.Location = New System.Drawing.Point(7, 15)
        Me.DgSasyuDB.MultiSelect = False
        Me.DgSasyuDB.Name = "DgSasyuDB"
        Me.DgSasyuDB.RowHeadersWidth = 20
        Me.DgSasyuDB.RowTemplate.Height = 21
        Me.DgSasyuDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgSasyuDB.Size = New System.Drawing.Size(463, 145)
        Me.DgSasyuDB.TabIndex = 1
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "SyasyuNo"
        Me.DataGridViewTextBoxColumn21.HeaderText = "No"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Mai"
        Me.DataGridViewTextBoxColumn22.HeaderText = "枚数"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn23.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'BsSasyuDB
        '
        Me.BsSasyuDB.DataMember = "SasyuDB"
        Me.BsSasyuDB.DataSource = Me.DsPartDB
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.BtnCanFuka6)
        Me.Panel5.Controls.Add(Me.BtnEditFuka6)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.DgM_2Tone)
        Me.Panel5.Location = New System.Drawing.Point(680, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(694, 694)
        Me.Panel5.TabIndex = 13
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.Location = New System.Drawing.Point(595, 579)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(4)
        Me.Label22.Size = New System.Drawing.Size(75, 97)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "作業項目　S:ソリッド　　M：メタリック2P：2ｺｰﾄﾊﾟｰﾙ3P：3ｺｰﾄﾊﾟｰﾙ"
        '
        'BtnCanFuka6
        '
        Me.BtnCanFuka6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanFuka6.Location = New System.Drawing.Point(606, 81)
        Me.BtnCanFuka6.Name = "BtnCanFuka6"
        Me.BtnCanFuka6.Size = New System.Drawing.Size(64, 33)
        Me.BtnCanFuka6.TabIndex = 13
        Me.BtnCanFuka6.Text = "Cancel"
        Me.BtnCanFuka6.UseVisualStyleBackColor = True
        '
        'BtnEditFuka6
        '
        Me.BtnEditFuka6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditFuka6.Location = New System.Drawing.Point(606, 27)
        Me.BtnEditFuka6.Name = "BtnEditFuka6"
        Me.BtnEditFuka6.Size = New System.Drawing.Size(64, 33)
        Me.BtnEditFuka6.TabIndex = 12
        Me.BtnEditFuka6.Text = "更　新"
        Me.BtnEditFuka6.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "2トーン割増"
        '
        'DgM_2Tone
        '
        Me.DgM_2Tone.AllowUserToAddRows = False
        Me.DgM_2Tone.AllowUserToDeleteRows = False
        Me.DgM_2Tone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgM_2Tone.AutoGenerateColumns = False
        Me.DgM_2Tone.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgM_2Tone.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.DgM_2Tone.DataSource = Me.BsM_2Tone
        Me.DgM_2Tone.Location = New System.Drawing.Point(16, 27)
        Me.DgM_2Tone.MultiSelect = False
        Me.DgM_2Tone.Name = "DgM_2Tone"
        Me.DgM_2Tone.RowTemplate.Height = 21
        Me.DgM_2Tone.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgM_2Tone.Size = New System.Drawing.Size(493, 650)
        Me.DgM_2Tone.TabIndex = 0
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ToNo"
        Me.DataGridViewTextBoxColumn17.HeaderText = "No"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Tone"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Tone"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Maisu"
        Me.DataGridViewTextBoxColumn19.HeaderText = "枚数"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "sisu"
        Me.DataGridViewTextBoxColumn20.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'BsM_2Tone
        '
        Me.BsM_2Tone.DataMember = "M_2Tone"
        Me.BsM_2Tone.DataSource = Me.DsPartDB
        '
        'TabP3
        '
        Me.TabP3.AutoScroll = True
        Me.TabP3.Controls.Add(Me.BtnExtT3)
        Me.TabP3.Controls.Add(Me.Label21)
        Me.TabP3.Controls.Add(Me.TableLayoutPanel3)
        Me.TabP3.Controls.Add(Me.Panel8)
        Me.TabP3.Location = New System.Drawing.Point(4, 22)
        Me.TabP3.Name = "TabP3"
        Me.TabP3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP3.Size = New System.Drawing.Size(1377, 763)
        Me.TabP3.TabIndex = 2
        Me.TabP3.Text = "内版骨格/その他"
        Me.TabP3.UseVisualStyleBackColor = True
        '
        'BtnExtT3
        '
        Me.BtnExtT3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExtT3.Location = New System.Drawing.Point(1257, 722)
        Me.BtnExtT3.Name = "BtnExtT3"
        Me.BtnExtT3.Size = New System.Drawing.Size(97, 33)
        Me.BtnExtT3.TabIndex = 18
        Me.BtnExtT3.Text = "閉じる"
        Me.BtnExtT3.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 714)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(470, 41)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "この画面では、データベース""PartDB""内の内板骨格塗装・基礎加算・その他のテーブルを編集し" &
    "ます。必ず、バックアップを取った後に編集してください。"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel7, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel10, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel18, 0, 2)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(838, 702)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.BtnCanNai1)
        Me.Panel7.Controls.Add(Me.BtnEditNai1)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.DgNaibanPaintDB)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(832, 274)
        Me.Panel7.TabIndex = 0
        '
        'BtnCanNai1
        '
        Me.BtnCanNai1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanNai1.Location = New System.Drawing.Point(744, 226)
        Me.BtnCanNai1.Name = "BtnCanNai1"
        Me.BtnCanNai1.Size = New System.Drawing.Size(64, 33)
        Me.BtnCanNai1.TabIndex = 13
        Me.BtnCanNai1.Text = "Cancel"
        Me.BtnCanNai1.UseVisualStyleBackColor = True
        '
        'BtnEditNai1
        '
        Me.BtnEditNai1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditNai1.Location = New System.Drawing.Point(650, 226)
        Me.BtnEditNai1.Name = "BtnEditNai1"
        Me.BtnEditNai1.Size = New System.Drawing.Size(64, 33)
        Me.BtnEditNai1.TabIndex = 12
        Me.BtnEditNai1.Text = "更　新"
        Me.BtnEditNai1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "内版骨格塗装"
        '
        'DgNaibanPaintDB
        '
        Me.DgNaibanPaintDB.AllowUserToAddRows = False
        Me.DgNaibanPaintDB.AllowUserToDeleteRows = False
        Me.DgNaibanPaintDB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgNaibanPaintDB.AutoGenerateColumns = False
        Me.DgNaibanPaintDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgNaibanPaintDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38})
        Me.DgNaibanPaintDB.DataSource = Me.BsNaibanPaintDB
        Me.DgNaibanPaintDB.Location = New System.Drawing.Point(14, 29)
        Me.DgNaibanPaintDB.MultiSelect = False
        Me.DgNaibanPaintDB.Name = "DgNaibanPaintDB"
        Me.DgNaibanPaintDB.RowHeadersWidth = 20
        Me.DgNaibanPaintDB.RowTemplate.Height = 21
        Me.DgNaibanPaintDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgNaibanPaintDB.Size = New System.Drawing.Size(794, 176)
        Me.DgNaibanPaintDB.TabIndex = 0
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "NaiID"
        Me.DataGridViewTextBoxColumn33.HeaderText = "No"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 40
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Bui"
        Me.DataGridViewTextBoxColumn34.HeaderText = "部位"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 200
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Naiyo"
        Me.DataGridViewTextBoxColumn35.HeaderText = "内容"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 200
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Jyouyou"
        Me.DataGridViewTextBoxColumn36.HeaderText = "乗用"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 60
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Keijidousya"
        Me.DataGridViewTextBoxColumn37.HeaderText = "軽"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 50
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Memo"
        Me.DataGridViewTextBoxColumn38.HeaderText = "メモ"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Width = 200
        '
        'BsNaibanPaintDB
        '
        Me.BsNaibanPaintDB.DataMember = "NaibanPaintDB"
        Me.BsNaibanPaintDB.DataSource = Me.DsPartDB
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel17)
        Me.Panel10.Controls.Add(Me.Panel12)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(3, 283)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(832, 190)
        Me.Panel10.TabIndex = 1
        '
        'Panel17
        '
        Me.Panel17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.BtnCanNai2)
        Me.Panel17.Controls.Add(Me.BtnEditNai2)
        Me.Panel17.Controls.Add(Me.DgTeiInpeiDB)
        Me.Panel17.Controls.Add(Me.Label16)
        Me.Panel17.Location = New System.Drawing.Point(3, 6)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(442, 180)
        Me.Panel17.TabIndex = 4
        '
        'BtnCanNai2
        '
        Me.BtnCanNai2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanNai2.Location = New System.Drawing.Point(363, 76)
        Me.BtnCanNai2.Name = "BtnCanNai2"
        Me.BtnCanNai2.Size = New System.Drawing.Size(64, 33)
        Me.BtnCanNai2.TabIndex = 13
        Me.BtnCanNai2.Text = "Cancel"
        Me.BtnCanNai2.UseVisualStyleBackColor = True
        '
        'BtnEditNai2
        '
        Me.BtnEditNai2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditNai2.Location = New System.Drawing.Point(363, 22)
        Me.BtnEditNai2.Name = "BtnEditNai2"
        Me.BtnEditNai2.Size = New System.Drawing.Size(64, 33)
        Me.BtnEditNai2.TabIndex = 12
        Me.BtnEditNai2.Text = "更　新"
        Me.BtnEditNai2.UseVisualStyleBackColor = True
        '
        'DgTeiInpeiDB
        '
        Me.DgTeiInpeiDB.AllowUserToAddRows = False
        Me.DgTeiInpeiDB.AllowUserToDeleteRows = False
        Me.DgTeiInpeiDB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgTeiInpeiDB.AutoGenerateColumns = False
        Me.DgTeiInpeiDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgTeiInpeiDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48})
        Me.DgTeiInpeiDB.DataSource = Me.BsTeiInpeiDB
        Me.DgTeiInpeiDB.Location = New System.Drawing.Point(3, 22)
        Me.DgTeiInpeiDB.MultiSelect = False
        Me.DgTeiInpeiDB.Name = "DgTeiInpeiDB"
        Me.DgTeiInpeiDB.RowHeadersWidth = 20
        Me.DgTeiInpeiDB.RowTemplate.Height = 21
        Me.DgTeiInpeiDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgTeiInpeiDB.Size = New System.Drawing.Size(341, 153)
        Me.DgTeiInpeiDB.TabIndex = 0
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "TeiinpeiNo"
        Me.DataGridViewTextBoxColumn45.HeaderText = "No"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Width = 50
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Syu"
        Me.DataGridViewTextBoxColumn46.HeaderText = "ﾊﾟﾈﾙ"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 80
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Bui"
        Me.DataGridViewTextBoxColumn47.HeaderText = "部位"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn48.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 60
        '
        'BsTeiInpeiDB
        '
        Me.BsTeiInpeiDB.DataMember = "TeiInpeiDB"
        Me.BsTeiInpeiDB.DataSource = Me.DsPartDB
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(1, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(89, 12)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "低隠蔽塗料割増"
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel12.AutoScroll = True
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.BtnCanNai3)
        Me.Panel12.Controls.Add(Me.BtnEditNai3)
        Me.Panel12.Controls.Add(Me.Label17)
        Me.Panel12.Controls.Add(Me.DgSoridTone)
        Me.Panel12.Location = New System.Drawing.Point(451, 6)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(378, 180)
        Me.Panel12.TabIndex = 2
        '
        'BtnCanNai3
        '
        Me.BtnCanNai3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanNai3.Location = New System.Drawing.Point(293, 76)
        Me.BtnCanNai3.Name = "BtnCanNai3"
        Me.BtnCanNai3.Size = New System.Drawing.Size(64, 33)
        Me.BtnCanNai3.TabIndex = 13
        Me.BtnCanNai3.Text = "Cancel"
        Me.BtnCanNai3.UseVisualStyleBackColor = True
        '
        'BtnEditNai3
        '
        Me.BtnEditNai3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditNai3.Location = New System.Drawing.Point(293, 22)
        Me.BtnEditNai3.Name = "BtnEditNai3"
        Me.BtnEditNai3.Size = New System.Drawing.Size(64, 33)
        Me.BtnEditNai3.TabIndex = 12
        Me.BtnEditNai3.Text = "更　新"
        Me.BtnEditNai3.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 12)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "2コートソリッド割増"
        '
        'DgSoridTone
        '
        Me.DgSoridTone.AllowUserToAddRows = False
        Me.DgSoridTone.AllowUserToDeleteRows = False
        Me.DgSoridTone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgSoridTone.AutoGenerateColumns = False
        Me.DgSoridTone.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgSoridTone.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51})
        Me.DgSoridTone.DataSource = Me.BsSoridTone
        Me.DgSoridTone.Location = New System.Drawing.Point(3, 22)
        Me.DgSoridTone.MultiSelect = False
        Me.DgSoridTone.Name = "DgSoridTone"
        Me.DgSoridTone.RowHeadersWidth = 20
        Me.DgSoridTone.RowTemplate.Height = 21
        Me.DgSoridTone.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgSoridTone.Size = New System.Drawing.Size(260, 153)
        Me.DgSoridTone.TabIndex = 0
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "SoridNo"
        Me.DataGridViewTextBoxColumn49.HeaderText = "No"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 50
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Bui"
        Me.DataGridViewTextBoxColumn50.HeaderText = "部位"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Sisu"
        Me.DataGridViewTextBoxColumn51.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 60
        '
        'BsSoridTone
        '
        Me.BsSoridTone.DataMember = "SoridTone"
        Me.BsSoridTone.DataSource = Me.DsPartDB
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Panel16)
        Me.Panel18.Controls.Add(Me.Panel13)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(3, 479)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(832, 220)
        Me.Panel18.TabIndex = 2
        '
        'Panel16
        '
        Me.Panel16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.BtnCanNai4)
        Me.Panel16.Controls.Add(Me.BtnEditNai4)
        Me.Panel16.Controls.Add(Me.Label19)
        Me.Panel16.Controls.Add(Me.DgPZairyohi)
        Me.Panel16.Location = New System.Drawing.Point(3, 6)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(442, 211)
        Me.Panel16.TabIndex = 2
        '
        'BtnCanNai4
        '
        Me.BtnCanNai4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanNai4.Location = New System.Drawing.Point(363, 75)
        Me.BtnCanNai4.Name = "BtnCanNai4"
        Me.BtnCanNai4.Size = New System.Drawing.Size(64, 33)
        Me.BtnCanNai4.TabIndex = 13
        Me.BtnCanNai4.Text = "Cancel"
        Me.BtnCanNai4.UseVisualStyleBackColor = True
        '
        'BtnEditNai4
        '
        Me.BtnEditNai4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditNai4.Location = New System.Drawing.Point(363, 21)
        Me.BtnEditNai4.Name = "BtnEditNai4"
        Me.BtnEditNai4.Size = New System.Drawing.Size(64, 33)
        Me.BtnEditNai4.TabIndex = 12
        Me.BtnEditNai4.Text = "更　新"
        Me.BtnEditNai4.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "材料費"
        '
        'DgPZairyohi
        '
        Me.DgPZairyohi.AllowUserToAddRows = False
        Me.DgPZairyohi.AllowUserToDeleteRows = False
        Me.DgPZairyohi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgPZairyohi.AutoGenerateColumns = False
        Me.DgPZairyohi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgPZairyohi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57})
        Me.DgPZairyohi.DataSource = Me.BsPZairyohi
        Me.DgPZairyohi.Location = New System.Drawing.Point(3, 21)
        Me.DgPZairyohi.MultiSelect = False
        Me.DgPZairyohi.Name = "DgPZairyohi"
        Me.DgPZairyohi.RowHeadersWidth = 20
        Me.DgPZairyohi.RowTemplate.Height = 21
        Me.DgPZairyohi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgPZairyohi.Size = New System.Drawing.Size(342, 185)
        Me.DgPZairyohi.TabIndex = 0
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "ZairyoNo"
        Me.DataGridViewTextBoxColumn55.HeaderText = "No"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Width = 40
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "PSyurui"
        Me.DataGridViewTextBoxColumn56.HeaderText = "塗装"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Width = 80
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Keisu"
        Me.DataGridViewTextBoxColumn57.HeaderText = "係数"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 60
        '
        'BsPZairyohi
        '
        Me.BsPZairyohi.DataMember = "PZairyohi"
        Me.BsPZairyohi.DataSource = Me.DsPartDB
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.BtnCanNai5)
        Me.Panel13.Controls.Add(Me.BtnEditNai5)
        Me.Panel13.Controls.Add(Me.Label18)
        Me.Panel13.Controls.Add(Me.DgZairyo_warimasi)
        Me.Panel13.Location = New System.Drawing.Point(451, 6)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(378, 211)
        Me.Panel13.TabIndex = 1
        '
        'BtnCanNai5
        '
        Me.BtnCanNai5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanNai5.Location = New System.Drawing.Point(293, 75)
        Me.BtnCanNai5.Name = "BtnCanNai5"
        Me.BtnCanNai5.Size = New System.Drawing.Size(64, 33)
        Me.BtnCanNai5.TabIndex = 13
        Me.BtnCanNai5.Text = "Cancel"
        Me.BtnCanNai5.UseVisualStyleBackColor = True
        '
        'BtnEditNai5
        '
        Me.BtnEditNai5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditNai5.Location = New System.Drawing.Point(293, 21)
        Me.BtnEditNai5.Name = "BtnEditNai5"
        Me.BtnEditNai5.Size = New System.Drawing.Size(64, 33)
        Me.BtnEditNai5.TabIndex = 12
        Me.BtnEditNai5.Text = "更　新"
        Me.BtnEditNai5.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(15, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 12)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "材料費割増"
        '
        'DgZairyo_warimasi
        '
        Me.DgZairyo_warimasi.AllowUserToAddRows = False
        Me.DgZairyo_warimasi.AllowUserToDeleteRows = False
        Me.DgZairyo_warimasi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgZairyo_warimasi.AutoGenerateColumns = False
        Me.DgZairyo_warimasi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgZairyo_warimasi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54})
        Me.DgZairyo_warimasi.DataSource = Me.BsZairyo_warimasi
        Me.DgZairyo_warimasi.Location = New System.Drawing.Point(3, 20)
        Me.DgZairyo_warimasi.MultiSelect = False
        Me.DgZairyo_warimasi.Name = "DgZairyo_warimasi"
        Me.DgZairyo_warimasi.RowHeadersWidth = 20
        Me.DgZairyo_warimasi.RowTemplate.Height = 21
        Me.DgZairyo_warimasi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgZairyo_warimasi.Size = New System.Drawing.Size(260, 186)
        Me.DgZairyo_warimasi.TabIndex = 0
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "WzrimasiNo"
        Me.DataGridViewTextBoxColumn52.HeaderText = "No"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Width = 40
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "PSyurui"
        Me.DataGridViewTextBoxColumn53.HeaderText = "塗装"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Width = 80
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Keisu"
        Me.DataGridViewTextBoxColumn54.HeaderText = "係数"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 60
        '
        'BsZairyo_warimasi
        '
        Me.BsZairyo_warimasi.DataMember = "Zairyo_warimasi"
        Me.BsZairyo_warimasi.DataSource = Me.DsPartDB
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Controls.Add(Me.BtnCanNai6)
        Me.Panel8.Controls.Add(Me.BtnEditNai6)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.DgM_KihonSisu)
        Me.Panel8.Location = New System.Drawing.Point(850, 9)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(519, 699)
        Me.Panel8.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Location = New System.Drawing.Point(439, 591)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(4)
        Me.Label20.Size = New System.Drawing.Size(75, 97)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "作業項目　S:ソリッド　　M：メタリック2P：2ｺｰﾄﾊﾟｰﾙ3P：3ｺｰﾄﾊﾟｰﾙ"
        '
        'BtnCanNai6
        '
        Me.BtnCanNai6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCanNai6.Location = New System.Drawing.Point(439, 80)
        Me.BtnCanNai6.Name = "BtnCanNai6"
        Me.BtnCanNai6.Size = New System.Drawing.Size(64, 33)
        Me.BtnCanNai6.TabIndex = 13
        Me.BtnCanNai6.Text = "Cancel"
        Me.BtnCanNai6.UseVisualStyleBackColor = True
        '
        'BtnEditNai6
        '
        Me.BtnEditNai6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEditNai6.Location = New System.Drawing.Point(439, 26)
        Me.BtnEditNai6.Name = "BtnEditNai6"
        Me.BtnEditNai6.Size = New System.Drawing.Size(64, 33)
        Me.BtnEditNai6.TabIndex = 12
        Me.BtnEditNai6.Text = "更　新"
        Me.BtnEditNai6.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "基礎加算"
        '
        'DgM_KihonSisu
        '
        Me.DgM_KihonSisu.AllowUserToAddRows = False
        Me.DgM_KihonSisu.AllowUserToDeleteRows = False
        Me.DgM_KihonSisu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DgM_KihonSisu.AutoGenerateColumns = False
        Me.DgM_KihonSisu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgM_KihonSisu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44})
        Me.DgM_KihonSisu.DataSource = Me.BsM_KihonSisu
        Me.DgM_KihonSisu.Location = New System.Drawing.Point(3, 24)
        Me.DgM_KihonSisu.MultiSelect = False
        Me.DgM_KihonSisu.Name = "DgM_KihonSisu"
        Me.DgM_KihonSisu.RowHeadersWidth = 20
        Me.DgM_KihonSisu.RowTemplate.Height = 21
        Me.DgM_KihonSisu.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgM_KihonSisu.Size = New System.Drawing.Size(419, 668)
        Me.DgM_KihonSisu.TabIndex = 0
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "KoKiNo"
        Me.DataGridViewTextBoxColumn39.HeaderText = "No"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 40
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Syaryo"
        Me.DataGridViewTextBoxColumn40.HeaderText = "車両"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 80
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Iro"
        Me.DataGridViewTextBoxColumn41.HeaderText = "色"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 50
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Toryo"
        Me.DataGridViewTextBoxColumn42.HeaderText = "塗料"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 80
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "maisu"
        Me.DataGridViewTextBoxColumn43.HeaderText = "枚数"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 60
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "sisu"
        Me.DataGridViewTextBoxColumn44.HeaderText = "数値"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 60
        '
        'BsM_KihonSisu
        '
        Me.BsM_KihonSisu.DataMember = "M_KihonSisu"
        Me.BsM_KihonSisu.DataSource = Me.DsPartDB
        '
        'taBampaBetuchyousyoku
        '
        Me.taBampaBetuchyousyoku.ClearBeforeFill = True
        '
        'taManager
        '
        Me.taManager.BackupDataSetBeforeUpdate = False
        Me.taManager.BampaBetuchyousyokuTableAdapter = Me.taBampaBetuchyousyoku
        Me.taManager.BampaJyoukenDBTableAdapter = Me.taBampaJyoukenDB
        Me.taManager.BampaTantaiDBTableAdapter = Nothing
        Me.taManager.BanpaDBTableAdapter = Nothing
        Me.taManager.BoothDBTableAdapter = Nothing
        Me.taManager.KoukinoDBTableAdapter = Nothing
        Me.taManager.M_2ToneTableAdapter = Nothing
        Me.taManager.M_BankinSisuTableAdapter = Nothing
        Me.taManager.M_KihonSisuTableAdapter = Nothing
        Me.taManager.M_SyasyuTableAdapter = Nothing
        Me.taManager.M_ToryoTableAdapter = Nothing
        Me.taManager.NaibanPaintDBTableAdapter = Nothing
        Me.taManager.PaintDBTableAdapter = Nothing
        Me.taManager.PPKubunTableAdapter = Nothing
        Me.taManager.PPSizTableAdapter = Nothing
        Me.taManager.PZairyohiTableAdapter = Nothing
        Me.taManager.SasyuDBTableAdapter = Nothing
        Me.taManager.SeelingDBTableAdapter = Nothing
        Me.taManager.SoridToneTableAdapter = Nothing
        Me.taManager.SutoraipTableAdapter = Nothing
        Me.taManager.TeiInpeiDBTableAdapter = Nothing
        Me.taManager.TKubunDBTableAdapter = Nothing
        Me.taManager.UpdateOrder = FenreVik.dsPartDBTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.taManager.WaxDBTableAdapter = Nothing
        Me.taManager.Zairyo_warimasiTableAdapter = Nothing
        '
        'taBampaJyoukenDB
        '
        Me.taBampaJyoukenDB.ClearBeforeFill = True
        '
        'taBampaTantaiDB
        '
        Me.taBampaTantaiDB.ClearBeforeFill = True
        '
        'taBanpaDB
        '
        Me.taBanpaDB.ClearBeforeFill = True
        '
        'TaM_2Tone
        '
        Me.TaM_2Tone.ClearBeforeFill = True
        '
        'TaSasyuDB
        '
        Me.TaSasyuDB.ClearBeforeFill = True
        '
        'TaSutoraip
        '
        Me.TaSutoraip.ClearBeforeFill = True
        '
        'TaSeelingDB
        '
        Me.TaSeelingDB.ClearBeforeFill = True
        '
        'TaWaxDB
        '
        Me.TaWaxDB.ClearBeforeFill = True
        '
        'TaBoothDB
        '
        Me.TaBoothDB.ClearBeforeFill = True
        '
        'TaNaibanPaintDB
        '
        Me.TaNaibanPaintDB.ClearBeforeFill = True
        '
        'TaM_KihonSisu
        '
        Me.TaM_KihonSisu.ClearBeforeFill = True
        '
        'TaTeiInpeiDB
        '
        Me.TaTeiInpeiDB.ClearBeforeFill = True
        '
        'TaSoridTone
        '
        Me.TaSoridTone.ClearBeforeFill = True
        '
        'TaZairyo_warimasi
        '
        Me.TaZairyo_warimasi.ClearBeforeFill = True
        '
        'TaPZairyohi
        '
        Me.TaPZairyohi.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1385, 789)
        Me.Controls.Add(Me.Tab1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "データベース編集"
        Me.Tab1.ResumeLayout(False)
        Me.TabP1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.dgBanpaDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBanpaDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPartDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgBampaBetuchyousyoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBampaBetuchyousyoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgBampaJyoukenDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBampaJyoukenDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dgBampaTantaiDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBampaTantaiDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabP2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.DgBoothDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsBoothDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.DgWaxDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsWaxDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.DgSeelingDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsSeelingDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.DgSutoraip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsSutoraip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.DgSasyuDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsSasyuDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.DgM_2Tone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsM_2Tone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabP3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.DgNaibanPaintDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsNaibanPaintDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.DgTeiInpeiDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsTeiInpeiDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.DgSoridTone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsSoridTone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.DgPZairyohi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsPZairyohi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.DgZairyo_warimasi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsZairyo_warimasi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.DgM_KihonSisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsM_KihonSisu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
