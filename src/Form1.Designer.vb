<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4空白 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2グルッぽ = New System.Windows.Forms.RadioButton()
        Me.RadioButton3なう = New System.Windows.Forms.RadioButton()
        Me.RadioButton2プロフィール = New System.Windows.Forms.RadioButton()
        Me.RadioButton1ブログ = New System.Windows.Forms.RadioButton()
        Me.RadioButton1ブログ記事 = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.グルっぽButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ペタ除外者リストToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.グルっぽなうToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.なうペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.nowペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.group_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全てのジャンル３０００１４００００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.読者アメンバーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.アメンバーに申請した人にペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.アメンバーに承認した人にペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.読者になったブログにペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.読者になったブログ一覧ペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.あなたの読者にペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自分の読者リストToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.もう一度ペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.もう一度ペタペタ帳４ページ８０名分ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.もう一度ペタペタ帳３ページ６０名分ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.もう一度ペタペタ帳２ページ４０名分ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.もう一度ペタペタ帳１ページ２０名分ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        Me.感謝のペタ返しToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.総合ランキングToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.全てのジャンル１１００００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキングToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.グルメランキング５００ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.のほほんToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Amebaなうランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ブーシュカランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmebaPACOランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ブログネタランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.プーぺガールランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アメーバピグランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.関西ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.闘病ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.禁煙ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.癒しランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ブログ初心者ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.グループ団体ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.部活サークルランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アメブロ批評ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ネタ帳ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.備忘録ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.私の履歴書ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自叙伝ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.書籍化ブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.妄想ブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.観察ブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ひとりごとランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.たわごとランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自虐ネタランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ひとことブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.日びのできごとランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.習い事ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.温泉ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.占いランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.歴史好きランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.テーマパーク遊園地ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.神社仏閣仏像ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.陶芸ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.デザインアートランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.花ガーデニングランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ハンドメイドランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.V系ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.洋楽ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JPOPランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.音楽ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.本読書ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.漫画アニメランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.映画テレビランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コスプレランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.オンラインゲームランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ゲームランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.釣りランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アウトドアランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.パチンコパチスロランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.競馬ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ギャンブルランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.デコメブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.フォトブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.写メブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.写真カメラランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.お買い物ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.お出かけランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.お散歩ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.海外情報ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.地域情報ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.政治経済ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.金融マネーランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.法律裁判ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.学び教育ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.資格キャリアランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.健康医療ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ハワイランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ボランティアランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.建物訪問ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.住まいインテリアランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.エコライフランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ロハスランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.農業ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アーリーリタイヤランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.旅行ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.留学ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.放浪ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.海外生活ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.南国暮らしランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.島暮らしランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.田舎暮らしランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.都会暮らしランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.二人暮らしランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.一人暮らしランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.熱帯魚ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ウサギランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ペットランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.犬ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.猫ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.片想いランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.遠距離恋愛ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.国際恋愛ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.恋愛ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ポエムランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.エッセイランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.恋愛小説ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小説ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.イラストランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コマブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.絵日記ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.海外ドラマランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ネットアイドルランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.テレビ出演経験者ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.元芸能人ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.声優ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.韓流スタードラマランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.お笑いランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.演劇ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アイドル情報ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ニュース全般ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ゴシップランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.芸能情報ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.着物和装ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アロマランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pureblogランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.神戸コレクションランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.クラウンジュエルランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.プチプラランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ファッションランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ダイエットランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ビューティーランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ネイルランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.パンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.お弁当ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.おうちゴハンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.カフェランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OLランチランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ラーメンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.カレーランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.B級グルメランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.スイーツランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.お酒ワインランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.料理レシピランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.モグモグブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.食べ歩きランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.子育てパパランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.婚活ブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.妊娠出産ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.国際結婚ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結婚生活ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.結婚準備ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ベビ待ちランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.プレママランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ワーキングマザーランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新米ママランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新米主婦ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.子育てブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.主婦ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.漫画家イラストレーターランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MBAランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.就職活動ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.転職ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ニートランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アルバイトランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.公務員ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.先生ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.広告マーケティングランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.人事ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.広報ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コンサルタントランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.エンジニアランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.クリエイターランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.起業ベンチャーランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.会社経営ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ビジネスランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.営業マンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.エグゼクティブランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.社長ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新社会人ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.真面目サラリーマンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.平凡サラリーマンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ダメリーマンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.サラリーマンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.キャリアウーマンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ちびっこOLランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ぐうたらOLランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.のんびりOLランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.地味OLランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OLランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.受験生ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.シニアライフランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.団塊世代ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.オヤジランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アラフィフランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アラフォーランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アラサーランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.平成生まれランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.大学生ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高校生ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.中学生ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小学生ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ネガティ部ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.めんどくさがりやランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ネクラランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ミーハーランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.イケメンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.日々是精進ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ド根性ブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.奮闘記ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.チャレンジブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.女子力アップブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.夢見がちブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.モラトリアムブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.折り返しブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.人生これからブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.山アリ谷ありブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.崖っぷちブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.どんぞこブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.爆発ブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.カラフルブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ハツラツブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.おてんばブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ゴーゴーブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ワクワクブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ウキウキブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.とほほブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.前向きブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.つれづれブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.くだらないブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジコチューブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自己満ブログランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.車バイクジャンル１４００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.スポーツジャンル２８００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アウトドア釣りジャンル１４００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.パソコン家電ジャンル１０００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.読書コミックジャンル２１００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.旅行海外情報ジャンル３２００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.音楽ジャンル２４００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.映画ＴＶジャンル１６００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.趣味ゲームジャンル６８００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.園芸ジャンル１５００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ペットジャンル３６００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.生活インテリアジャンル６３００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ジャンル別ランキング1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ドリンクお酒ジャンル９００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.料理食べ物ジャンル３７００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.出産子育てジャンル９０００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.健康ダイエットジャンル３１００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.美容コスメジャンル１４００ブログに足あとペタToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.セレブランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.元ギャル元ヤンランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ハードボイルドランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アウトローランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ニューハーフランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LGBTランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツンデレランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.脱メタボランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.メタボランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.あらくれランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ひとでなしランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.へべれけランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ほろよいランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.のんだくれランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヲタクランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヒゲランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ろくでなしランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.メガネランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自由人ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.バツイチランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ひとりもんランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.独身貴族ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.腐女子ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小悪魔ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ダメ女ランキング１５００位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuspendLayout()
        Me.ダメ女ランキング１５００位ToolStripMenuItem.Name = "ダメ女ランキング１５００位ToolStripMenuItem"
        Me.ダメ女ランキング１５００位ToolStripMenuItem.Text = "ダメ女ランキング"
        Me.小悪魔ランキング１５００位ToolStripMenuItem.Name = "小悪魔ランキング１５００位ToolStripMenuItem"
        Me.小悪魔ランキング１５００位ToolStripMenuItem.Text = "小悪魔ランキング"
        Me.腐女子ランキング１５００位ToolStripMenuItem.Name = "腐女子ランキング１５００位ToolStripMenuItem"
        Me.腐女子ランキング１５００位ToolStripMenuItem.Text = "腐女子ランキング"
        Me.独身貴族ランキング１５００位ToolStripMenuItem.Name = "独身貴族ランキング１５００位ToolStripMenuItem"
        Me.独身貴族ランキング１５００位ToolStripMenuItem.Text = "独身貴族ランキング"
        Me.ひとりもんランキング１５００位ToolStripMenuItem.Name = "ひとりもんランキング１５００位ToolStripMenuItem"
        Me.ひとりもんランキング１５００位ToolStripMenuItem.Text = "ひとりもんランキング"
        Me.バツイチランキング１５００位ToolStripMenuItem.Name = "バツイチランキング１５００位ToolStripMenuItem"
        Me.バツイチランキング１５００位ToolStripMenuItem.Text = "バツイチランキング"
        Me.自由人ランキング１５００位ToolStripMenuItem.Name = "自由人ランキング１５００位ToolStripMenuItem"
        Me.自由人ランキング１５００位ToolStripMenuItem.Text = "自由人ランキング"
        Me.メガネランキング１５００位ToolStripMenuItem.Name = "メガネランキング１５００位ToolStripMenuItem"
        Me.メガネランキング１５００位ToolStripMenuItem.Text = "メガネランキング"
        Me.ろくでなしランキング１５００位ToolStripMenuItem.Name = "ろくでなしランキング１５００位ToolStripMenuItem"
        Me.ろくでなしランキング１５００位ToolStripMenuItem.Text = "ろくでなしランキング"
        Me.ヒゲランキング１５００位ToolStripMenuItem.Name = "ヒゲランキング１５００位ToolStripMenuItem"
        Me.ヒゲランキング１５００位ToolStripMenuItem.Text = "ヒゲランキング"
        Me.ヲタクランキング１５００位ToolStripMenuItem.Name = "ヲタクランキング１５００位ToolStripMenuItem"
        Me.ヲタクランキング１５００位ToolStripMenuItem.Text = "ヲタクランキング"
        Me.のんだくれランキング１５００位ToolStripMenuItem.Name = "のんだくれランキング１５００位ToolStripMenuItem"
        Me.のんだくれランキング１５００位ToolStripMenuItem.Text = "のんだくれランキング"
        Me.ほろよいランキング１５００位ToolStripMenuItem.Name = "ほろよいランキング１５００位ToolStripMenuItem"
        Me.ほろよいランキング１５００位ToolStripMenuItem.Text = "ほろよいランキング"
        Me.へべれけランキング１５００位ToolStripMenuItem.Name = "へべれけランキング１５００位ToolStripMenuItem"
        Me.へべれけランキング１５００位ToolStripMenuItem.Text = "へべれけランキング"
        Me.ひとでなしランキング１５００位ToolStripMenuItem.Name = "ひとでなしランキング１５００位ToolStripMenuItem"
        Me.ひとでなしランキング１５００位ToolStripMenuItem.Text = "ひとでなしランキング"
        Me.あらくれランキング１５００位ToolStripMenuItem.Name = "あらくれランキング１５００位ToolStripMenuItem"
        Me.あらくれランキング１５００位ToolStripMenuItem.Text = "あらくれランキング"
        Me.メタボランキング１５００位ToolStripMenuItem.Name = "メタボランキング１５００位ToolStripMenuItem"
        Me.メタボランキング１５００位ToolStripMenuItem.Text = "メタボランキング"
        Me.脱メタボランキング１５００位ToolStripMenuItem.Name = "脱メタボランキング１５００位ToolStripMenuItem"
        Me.脱メタボランキング１５００位ToolStripMenuItem.Text = "脱メタボランキング"
        Me.ツンデレランキング１５００位ToolStripMenuItem.Name = "ツンデレランキング１５００位ToolStripMenuItem"
        Me.ツンデレランキング１５００位ToolStripMenuItem.Text = "ツンデレランキング"
        Me.LGBTランキング１５００位ToolStripMenuItem.Name = "LGBTランキング１５００位ToolStripMenuItem"
        Me.LGBTランキング１５００位ToolStripMenuItem.Text = "LGBTランキング"
        Me.ニューハーフランキング１５００位ToolStripMenuItem.Name = "ニューハーフランキング１５００位ToolStripMenuItem"
        Me.ニューハーフランキング１５００位ToolStripMenuItem.Text = "ニューハーフランキング"
        Me.アウトローランキング１５００位ToolStripMenuItem.Name = "アウトローランキング１５００位ToolStripMenuItem"
        Me.アウトローランキング１５００位ToolStripMenuItem.Text = "アウトローランキング"
        Me.ハードボイルドランキング１５００位ToolStripMenuItem.Name = "ハードボイルドランキング１５００位ToolStripMenuItem"
        Me.ハードボイルドランキング１５００位ToolStripMenuItem.Text = "ハードボイルドランキング"
        Me.元ギャル元ヤンランキング１５００位ToolStripMenuItem.Name = "元ギャル元ヤンランキング１５００位ToolStripMenuItem"
        Me.元ギャル元ヤンランキング１５００位ToolStripMenuItem.Text = "元ギャル＿元ヤンランキング"
        Me.セレブランキング１５００位ToolStripMenuItem.Name = "セレブランキング１５００位ToolStripMenuItem"
        Me.セレブランキング１５００位ToolStripMenuItem.Text = "セレブランキング"
        Me.美容コスメジャンル１４００ブログに足あとペタToolStripMenuItem.Name = "美容コスメジャンル１４００ブログに足あとペタToolStripMenuItem"
        Me.美容コスメジャンル１４００ブログに足あとペタToolStripMenuItem.Text = "ハッピーライフランキング"
        Me.健康ダイエットジャンル３１００ブログに足あとペタToolStripMenuItem.Name = "健康ダイエットジャンル３１００ブログに足あとペタToolStripMenuItem"
        Me.健康ダイエットジャンル３１００ブログに足あとペタToolStripMenuItem.Text = "ワンダフルライフランキング"
        Me.出産子育てジャンル９０００ブログに足あとペタToolStripMenuItem.Name = "出産子育てジャンル９０００ブログに足あとペタToolStripMenuItem"
        Me.出産子育てジャンル９０００ブログに足あとペタToolStripMenuItem.Text = "さわやかな日びランキング"
        Me.料理食べ物ジャンル３７００ブログに足あとペタToolStripMenuItem.Name = "料理食べ物ジャンル３７００ブログに足あとペタToolStripMenuItem"
        Me.料理食べ物ジャンル３７００ブログに足あとペタToolStripMenuItem.Text = "キュートな毎日ランキング"
        Me.ドリンクお酒ジャンル９００ブログに足あとペタToolStripMenuItem.Name = "ドリンクお酒ジャンル９００ブログに足あとペタToolStripMenuItem"
        Me.ドリンクお酒ジャンル９００ブログに足あとペタToolStripMenuItem.Text = "ロックな日びランキング"
        Me.ジャンル別ランキング1ToolStripMenuItem.Name = "ジャンル別ランキング1ToolStripMenuItem"
        Me.ジャンル別ランキング1ToolStripMenuItem.Text = "ジャンル別ランキング（１）"
        Me.ジャンル別ランキング1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ダメ女ランキング１５００位ToolStripMenuItem, Me.小悪魔ランキング１５００位ToolStripMenuItem, Me.腐女子ランキング１５００位ToolStripMenuItem, Me.独身貴族ランキング１５００位ToolStripMenuItem, Me.ひとりもんランキング１５００位ToolStripMenuItem, Me.バツイチランキング１５００位ToolStripMenuItem, Me.自由人ランキング１５００位ToolStripMenuItem, Me.メガネランキング１５００位ToolStripMenuItem, Me.ろくでなしランキング１５００位ToolStripMenuItem, Me.ヒゲランキング１５００位ToolStripMenuItem, Me.ヲタクランキング１５００位ToolStripMenuItem, Me.のんだくれランキング１５００位ToolStripMenuItem, Me.ほろよいランキング１５００位ToolStripMenuItem, Me.へべれけランキング１５００位ToolStripMenuItem, Me.ひとでなしランキング１５００位ToolStripMenuItem, Me.あらくれランキング１５００位ToolStripMenuItem, Me.メタボランキング１５００位ToolStripMenuItem, Me.脱メタボランキング１５００位ToolStripMenuItem, Me.ツンデレランキング１５００位ToolStripMenuItem, Me.LGBTランキング１５００位ToolStripMenuItem, Me.ニューハーフランキング１５００位ToolStripMenuItem, Me.アウトローランキング１５００位ToolStripMenuItem, Me.ハードボイルドランキング１５００位ToolStripMenuItem, Me.元ギャル元ヤンランキング１５００位ToolStripMenuItem, Me.セレブランキング１５００位ToolStripMenuItem, Me.美容コスメジャンル１４００ブログに足あとペタToolStripMenuItem, Me.健康ダイエットジャンル３１００ブログに足あとペタToolStripMenuItem, Me.出産子育てジャンル９０００ブログに足あとペタToolStripMenuItem, Me.料理食べ物ジャンル３７００ブログに足あとペタToolStripMenuItem, Me.ドリンクお酒ジャンル９００ブログに足あとペタToolStripMenuItem})
        Me.生活インテリアジャンル６３００ブログに足あとペタToolStripMenuItem.Name = "生活インテリアジャンル６３００ブログに足あとペタToolStripMenuItem"
        Me.生活インテリアジャンル６３００ブログに足あとペタToolStripMenuItem.Text = "ぐうたらブログランキング"
        Me.ペットジャンル３６００ブログに足あとペタToolStripMenuItem.Name = "ペットジャンル３６００ブログに足あとペタToolStripMenuItem"
        Me.ペットジャンル３６００ブログに足あとペタToolStripMenuItem.Text = "のんびりブログランキング"
        Me.園芸ジャンル１５００ブログに足あとペタToolStripMenuItem.Name = "園芸ジャンル１５００ブログに足あとペタToolStripMenuItem"
        Me.園芸ジャンル１５００ブログに足あとペタToolStripMenuItem.Text = "脱力系ブログランキング"
        Me.趣味ゲームジャンル６８００ブログに足あとペタToolStripMenuItem.Name = "趣味ゲームジャンル６８００ブログに足あとペタToolStripMenuItem"
        Me.趣味ゲームジャンル６８００ブログに足あとペタToolStripMenuItem.Text = "まったりブログランキング"
        Me.映画ＴＶジャンル１６００ブログに足あとペタToolStripMenuItem.Name = "映画ＴＶジャンル１６００ブログに足あとペタToolStripMenuItem"
        Me.映画ＴＶジャンル１６００ブログに足あとペタToolStripMenuItem.Text = "キラキラブログランキング"
        Me.音楽ジャンル２４００ブログに足あとペタToolStripMenuItem.Name = "音楽ジャンル２４００ブログに足あとペタToolStripMenuItem"
        Me.音楽ジャンル２４００ブログに足あとペタToolStripMenuItem.Text = "お気楽ブログランキング"
        Me.旅行海外情報ジャンル３２００ブログに足あとペタToolStripMenuItem.Name = "旅行海外情報ジャンル３２００ブログに足あとペタToolStripMenuItem"
        Me.旅行海外情報ジャンル３２００ブログに足あとペタToolStripMenuItem.Text = "気まぐれブログランキング"
        Me.読書コミックジャンル２１００ブログに足あとペタToolStripMenuItem.Name = "読書コミックジャンル２１００ブログに足あとペタToolStripMenuItem"
        Me.読書コミックジャンル２１００ブログに足あとペタToolStripMenuItem.Text = "気ままブログランキング"
        Me.パソコン家電ジャンル１０００ブログに足あとペタToolStripMenuItem.Name = "パソコン家電ジャンル１０００ブログに足あとペタToolStripMenuItem"
        Me.パソコン家電ジャンル１０００ブログに足あとペタToolStripMenuItem.Text = "テキトーブログランキング"
        Me.アウトドア釣りジャンル１４００ブログに足あとペタToolStripMenuItem.Name = "アウトドア釣りジャンル１４００ブログに足あとペタToolStripMenuItem"
        Me.アウトドア釣りジャンル１４００ブログに足あとペタToolStripMenuItem.Text = "いいかげんブログランキング"
        Me.スポーツジャンル２８００ブログに足あとペタToolStripMenuItem.Name = "スポーツジャンル２８００ブログに足あとペタToolStripMenuItem"
        Me.スポーツジャンル２８００ブログに足あとペタToolStripMenuItem.Text = "ドタバタブログランキング"
        Me.車バイクジャンル１４００ブログに足あとペタToolStripMenuItem.Name = "車バイクジャンル１４００ブログに足あとペタToolStripMenuItem"
        Me.車バイクジャンル１４００ブログに足あとペタToolStripMenuItem.Text = "ウダウダブログランキング"
        Me.自己満ブログランキング１５００位ToolStripMenuItem.Name = "自己満ブログランキング１５００位ToolStripMenuItem"
        Me.自己満ブログランキング１５００位ToolStripMenuItem.Text = "自己満ブログランキング"
        Me.ジコチューブログランキング１５００位ToolStripMenuItem.Name = "ジコチューブログランキング１５００位ToolStripMenuItem"
        Me.ジコチューブログランキング１５００位ToolStripMenuItem.Text = "ジコチューブログランキング"
        Me.くだらないブログランキング１５００位ToolStripMenuItem.Name = "くだらないブログランキング１５００位ToolStripMenuItem"
        Me.くだらないブログランキング１５００位ToolStripMenuItem.Text = "くだらないブログランキング"
        Me.つれづれブログランキング１５００位ToolStripMenuItem.Name = "つれづれブログランキング１５００位ToolStripMenuItem"
        Me.つれづれブログランキング１５００位ToolStripMenuItem.Text = "つれづれブログランキング"
        Me.前向きブログランキング１５００位ToolStripMenuItem.Name = "前向きブログランキング１５００位ToolStripMenuItem"
        Me.前向きブログランキング１５００位ToolStripMenuItem.Text = "前向きブログランキング５００"
        Me.とほほブログランキング１５００位ToolStripMenuItem.Name = "とほほブログランキング１５００位ToolStripMenuItem"
        Me.とほほブログランキング１５００位ToolStripMenuItem.Text = "とほほブログランキング５００"
        Me.ウキウキブログランキング１５００位ToolStripMenuItem.Name = "ウキウキブログランキング１５００位ToolStripMenuItem"
        Me.ウキウキブログランキング１５００位ToolStripMenuItem.Text = "ウキウキブログランキング５００"
        Me.ワクワクブログランキング１５００位ToolStripMenuItem.Name = "ワクワクブログランキング１５００位ToolStripMenuItem"
        Me.ワクワクブログランキング１５００位ToolStripMenuItem.Text = "ワクワクブログランキング５００"
        Me.ゴーゴーブログランキング１５００位ToolStripMenuItem.Name = "ゴーゴーブログランキング１５００位ToolStripMenuItem"
        Me.ゴーゴーブログランキング１５００位ToolStripMenuItem.Text = "ゴーゴーブログランキング５００"
        Me.おてんばブログランキング１５００位ToolStripMenuItem.Name = "おてんばブログランキング１５００位ToolStripMenuItem"
        Me.おてんばブログランキング１５００位ToolStripMenuItem.Text = "おてんばブログランキング５００"
        Me.ハツラツブログランキング１５００位ToolStripMenuItem.Name = "ハツラツブログランキング１５００位ToolStripMenuItem"
        Me.ハツラツブログランキング１５００位ToolStripMenuItem.Text = "ハツラツブログランキング５００"
        Me.カラフルブログランキング１５００位ToolStripMenuItem.Name = "カラフルブログランキング１５００位ToolStripMenuItem"
        Me.カラフルブログランキング１５００位ToolStripMenuItem.Text = "カラフルブログランキング５００"
        Me.爆発ブログランキング１５００位ToolStripMenuItem.Name = "爆発ブログランキング１５００位ToolStripMenuItem"
        Me.爆発ブログランキング１５００位ToolStripMenuItem.Text = "爆発ブログランキング５００"
        Me.どんぞこブログランキング１５００位ToolStripMenuItem.Name = "どんぞこブログランキング１５００位ToolStripMenuItem"
        Me.どんぞこブログランキング１５００位ToolStripMenuItem.Text = "どんぞこブログランキング５００"
        Me.崖っぷちブログランキング１５００位ToolStripMenuItem.Name = "崖っぷちブログランキング１５００位ToolStripMenuItem"
        Me.崖っぷちブログランキング１５００位ToolStripMenuItem.Text = "崖っぷちブログランキング５００"
        Me.山アリ谷ありブログランキング１５００位ToolStripMenuItem.Name = "山アリ谷ありブログランキング１５００位ToolStripMenuItem"
        Me.山アリ谷ありブログランキング１５００位ToolStripMenuItem.Text = "山アリ谷ありブログランキング５００"
        Me.人生これからブログランキング１５００位ToolStripMenuItem.Name = "人生これからブログランキング１５００位ToolStripMenuItem"
        Me.人生これからブログランキング１５００位ToolStripMenuItem.Text = "人生これからブログランキング５００"
        Me.折り返しブログランキング１５００位ToolStripMenuItem.Name = "折り返しブログランキング１５００位ToolStripMenuItem"
        Me.折り返しブログランキング１５００位ToolStripMenuItem.Text = "折り返しブログランキング５００"
        Me.ジャンル別ランキング2ToolStripMenuItem.Name = "ジャンル別ランキング2ToolStripMenuItem"
        Me.ジャンル別ランキング2ToolStripMenuItem.Text = "ジャンル別ランキング（２）"
        Me.ジャンル別ランキング2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.生活インテリアジャンル６３００ブログに足あとペタToolStripMenuItem, Me.ペットジャンル３６００ブログに足あとペタToolStripMenuItem, Me.園芸ジャンル１５００ブログに足あとペタToolStripMenuItem, Me.趣味ゲームジャンル６８００ブログに足あとペタToolStripMenuItem, Me.映画ＴＶジャンル１６００ブログに足あとペタToolStripMenuItem, Me.音楽ジャンル２４００ブログに足あとペタToolStripMenuItem, Me.旅行海外情報ジャンル３２００ブログに足あとペタToolStripMenuItem, Me.読書コミックジャンル２１００ブログに足あとペタToolStripMenuItem, Me.パソコン家電ジャンル１０００ブログに足あとペタToolStripMenuItem, Me.アウトドア釣りジャンル１４００ブログに足あとペタToolStripMenuItem, Me.スポーツジャンル２８００ブログに足あとペタToolStripMenuItem, Me.車バイクジャンル１４００ブログに足あとペタToolStripMenuItem, Me.自己満ブログランキング１５００位ToolStripMenuItem, Me.ジコチューブログランキング１５００位ToolStripMenuItem, Me.くだらないブログランキング１５００位ToolStripMenuItem, Me.つれづれブログランキング１５００位ToolStripMenuItem, Me.前向きブログランキング１５００位ToolStripMenuItem, Me.とほほブログランキング１５００位ToolStripMenuItem, Me.ウキウキブログランキング１５００位ToolStripMenuItem, Me.ワクワクブログランキング１５００位ToolStripMenuItem, Me.ゴーゴーブログランキング１５００位ToolStripMenuItem, Me.おてんばブログランキング１５００位ToolStripMenuItem, Me.ハツラツブログランキング１５００位ToolStripMenuItem, Me.カラフルブログランキング１５００位ToolStripMenuItem, Me.爆発ブログランキング１５００位ToolStripMenuItem, Me.どんぞこブログランキング１５００位ToolStripMenuItem, Me.崖っぷちブログランキング１５００位ToolStripMenuItem, Me.山アリ谷ありブログランキング１５００位ToolStripMenuItem, Me.人生これからブログランキング１５００位ToolStripMenuItem, Me.折り返しブログランキング１５００位ToolStripMenuItem})
        Me.モラトリアムブログランキング１５００位ToolStripMenuItem.Name = "モラトリアムブログランキング１５００位ToolStripMenuItem"
        Me.モラトリアムブログランキング１５００位ToolStripMenuItem.Text = "モラトリアムブログランキング５００"
        Me.夢見がちブログランキング１５００位ToolStripMenuItem.Name = "夢見がちブログランキング１５００位ToolStripMenuItem"
        Me.夢見がちブログランキング１５００位ToolStripMenuItem.Text = "夢見がちブログランキング５００"
        Me.女子力アップブログランキング１５００位ToolStripMenuItem.Name = "女子力アップブログランキング１５００位ToolStripMenuItem"
        Me.女子力アップブログランキング１５００位ToolStripMenuItem.Text = "女子力アップブログランキング５００"
        Me.チャレンジブログランキング１５００位ToolStripMenuItem.Name = "チャレンジブログランキング１５００位ToolStripMenuItem"
        Me.チャレンジブログランキング１５００位ToolStripMenuItem.Text = "チャレンジブログランキング５００"
        Me.奮闘記ランキング１５００位ToolStripMenuItem.Name = "奮闘記ランキング１５００位ToolStripMenuItem"
        Me.奮闘記ランキング１５００位ToolStripMenuItem.Text = "奮闘記ランキング５００"
        Me.ド根性ブログランキング１５００位ToolStripMenuItem.Name = "ド根性ブログランキング１５００位ToolStripMenuItem"
        Me.ド根性ブログランキング１５００位ToolStripMenuItem.Text = "ド根性ブログランキング５００"
        Me.日々是精進ランキング１５００位ToolStripMenuItem.Name = "日々是精進ランキング１５００位ToolStripMenuItem"
        Me.日々是精進ランキング１５００位ToolStripMenuItem.Text = "日び是精進ランキング５００"
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "夢への道のりランキング５００"
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "毒舌ブログランキング５００"
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Text = "グチブログランキング５００"
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Text = "よぼよぼブログランキング５００"
        Me.イケメンランキング１５００位ToolStripMenuItem.Name = "イケメンランキング１５００位ToolStripMenuItem"
        Me.イケメンランキング１５００位ToolStripMenuItem.Text = "イケメンランキング５００"
        Me.ミーハーランキング１５００位ToolStripMenuItem.Name = "ミーハーランキング１５００位ToolStripMenuItem"
        Me.ミーハーランキング１５００位ToolStripMenuItem.Text = "ミーハーランキング５００"
        Me.ネクラランキング１５００位ToolStripMenuItem.Name = "ネクラランキング１５００位ToolStripMenuItem"
        Me.ネクラランキング１５００位ToolStripMenuItem.Text = "ネクラランキング５００"
        Me.めんどくさがりやランキング１５００位ToolStripMenuItem.Name = "めんどくさがりやランキング１５００位ToolStripMenuItem"
        Me.めんどくさがりやランキング１５００位ToolStripMenuItem.Text = "めんどくさがりやランキング５００"
        Me.ネガティ部ランキング１５００位ToolStripMenuItem.Name = "ネガティ部ランキング１５００位ToolStripMenuItem"
        Me.ネガティ部ランキング１５００位ToolStripMenuItem.Text = "ネガティ部ランキング５００"
        Me.小学生ランキング１５００位ToolStripMenuItem.Name = "小学生ランキング１５００位ToolStripMenuItem"
        Me.小学生ランキング１５００位ToolStripMenuItem.Text = "小学生ランキング５００"
        Me.中学生ランキング１５００位ToolStripMenuItem.Name = "中学生ランキング１５００位ToolStripMenuItem"
        Me.中学生ランキング１５００位ToolStripMenuItem.Text = "中学生ランキング５００"
        Me.高校生ランキング１５００位ToolStripMenuItem.Name = "高校生ランキング１５００位ToolStripMenuItem"
        Me.高校生ランキング１５００位ToolStripMenuItem.Text = "高校生ランキング５００"
        Me.大学生ランキング１５００位ToolStripMenuItem.Name = "大学生ランキング１５００位ToolStripMenuItem"
        Me.大学生ランキング１５００位ToolStripMenuItem.Text = "大学生ランキング５００"
        Me.平成生まれランキング１５００位ToolStripMenuItem.Name = "平成生まれランキング１５００位ToolStripMenuItem"
        Me.平成生まれランキング１５００位ToolStripMenuItem.Text = "平成生まれランキング５００"
        Me.アラサーランキング１５００位ToolStripMenuItem.Name = "アラサーランキング１５００位ToolStripMenuItem"
        Me.アラサーランキング１５００位ToolStripMenuItem.Text = "アラサーランキング５００"
        Me.アラフォーランキング１５００位ToolStripMenuItem.Name = "アラフォーランキング１５００位ToolStripMenuItem"
        Me.アラフォーランキング１５００位ToolStripMenuItem.Text = "アラフォーランキング５００"
        Me.アラフィフランキング１５００位ToolStripMenuItem.Name = "アラフィフランキング１５００位ToolStripMenuItem"
        Me.アラフィフランキング１５００位ToolStripMenuItem.Text = "アラフィフランキング５００"
        Me.オヤジランキング１５００位ToolStripMenuItem.Name = "オヤジランキング１５００位ToolStripMenuItem"
        Me.オヤジランキング１５００位ToolStripMenuItem.Text = "オヤジランキング５００"
        Me.団塊世代ランキング１５００位ToolStripMenuItem.Name = "団塊世代ランキング１５００位ToolStripMenuItem"
        Me.団塊世代ランキング１５００位ToolStripMenuItem.Text = "団塊世代ランキング５００"
        Me.シニアライフランキング１５００位ToolStripMenuItem.Name = "シニアライフランキング１５００位ToolStripMenuItem"
        Me.シニアライフランキング１５００位ToolStripMenuItem.Text = "シニアライフランキング５００"
        Me.受験生ランキング１５００位ToolStripMenuItem.Name = "受験生ランキング１５００位ToolStripMenuItem"
        Me.受験生ランキング１５００位ToolStripMenuItem.Text = "受験生ランキング５００"
        Me.OLランキング１５００位ToolStripMenuItem.Name = "OLランキング１５００位ToolStripMenuItem"
        Me.OLランキング１５００位ToolStripMenuItem.Text = "OLランキング５００"
        Me.地味OLランキング１５００位ToolStripMenuItem.Name = "地味OLランキング１５００位ToolStripMenuItem"
        Me.地味OLランキング１５００位ToolStripMenuItem.Text = "地味OLランキング５００"
        Me.ジャンル別ランキング3ToolStripMenuItem.Name = "ジャンル別ランキング3ToolStripMenuItem"
        Me.ジャンル別ランキング3ToolStripMenuItem.Text = "ジャンル別ランキング（３）"
        Me.ジャンル別ランキング3ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.モラトリアムブログランキング１５００位ToolStripMenuItem, Me.夢見がちブログランキング１５００位ToolStripMenuItem, Me.女子力アップブログランキング１５００位ToolStripMenuItem, Me.チャレンジブログランキング１５００位ToolStripMenuItem, Me.奮闘記ランキング１５００位ToolStripMenuItem, Me.ド根性ブログランキング１５００位ToolStripMenuItem, Me.日々是精進ランキング１５００位ToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.イケメンランキング１５００位ToolStripMenuItem, Me.ミーハーランキング１５００位ToolStripMenuItem, Me.ネクラランキング１５００位ToolStripMenuItem, Me.めんどくさがりやランキング１５００位ToolStripMenuItem, Me.ネガティ部ランキング１５００位ToolStripMenuItem, Me.小学生ランキング１５００位ToolStripMenuItem, Me.中学生ランキング１５００位ToolStripMenuItem, Me.高校生ランキング１５００位ToolStripMenuItem, Me.大学生ランキング１５００位ToolStripMenuItem, Me.平成生まれランキング１５００位ToolStripMenuItem, Me.アラサーランキング１５００位ToolStripMenuItem, Me.アラフォーランキング１５００位ToolStripMenuItem, Me.アラフィフランキング１５００位ToolStripMenuItem, Me.オヤジランキング１５００位ToolStripMenuItem, Me.団塊世代ランキング１５００位ToolStripMenuItem, Me.シニアライフランキング１５００位ToolStripMenuItem, Me.受験生ランキング１５００位ToolStripMenuItem, Me.OLランキング１５００位ToolStripMenuItem, Me.地味OLランキング１５００位ToolStripMenuItem})
        Me.のんびりOLランキング１５００位ToolStripMenuItem.Name = "のんびりOLランキング１５００位ToolStripMenuItem"
        Me.のんびりOLランキング１５００位ToolStripMenuItem.Text = "のんびりOLランキング５００"
        Me.ぐうたらOLランキング１５００位ToolStripMenuItem.Name = "ぐうたらOLランキング１５００位ToolStripMenuItem"
        Me.ぐうたらOLランキング１５００位ToolStripMenuItem.Text = "ぐうたらOLランキング５００"
        Me.ちびっこOLランキング１５００位ToolStripMenuItem.Name = "ちびっこOLランキング１５００位ToolStripMenuItem"
        Me.ちびっこOLランキング１５００位ToolStripMenuItem.Text = "ちびっこOLランキング５００"
        Me.キャリアウーマンランキング１５００位ToolStripMenuItem.Name = "キャリアウーマンランキング１５００位ToolStripMenuItem"
        Me.キャリアウーマンランキング１５００位ToolStripMenuItem.Text = "キャリア＿ウーマンランキング５００"
        Me.サラリーマンランキング１５００位ToolStripMenuItem.Name = "サラリーマンランキング１５００位ToolStripMenuItem"
        Me.サラリーマンランキング１５００位ToolStripMenuItem.Text = "サラリーマンランキング５００"
        Me.ダメリーマンランキング１５００位ToolStripMenuItem.Name = "ダメリーマンランキング１５００位ToolStripMenuItem"
        Me.ダメリーマンランキング１５００位ToolStripMenuItem.Text = "ダメリーマンランキング５００"
        Me.平凡サラリーマンランキング１５００位ToolStripMenuItem.Name = "平凡サラリーマンランキング１５００位ToolStripMenuItem"
        Me.平凡サラリーマンランキング１５００位ToolStripMenuItem.Text = "平凡サラリーマンランキング５００"
        Me.真面目サラリーマンランキング１５００位ToolStripMenuItem.Name = "真面目サラリーマンランキング１５００位ToolStripMenuItem"
        Me.真面目サラリーマンランキング１５００位ToolStripMenuItem.Text = "真面目サラリーマンランキング５００"
        Me.新社会人ランキング１５００位ToolStripMenuItem.Name = "新社会人ランキング１５００位ToolStripMenuItem"
        Me.新社会人ランキング１５００位ToolStripMenuItem.Text = "新社会人ランキング５００"
        Me.社長ランキング１５００位ToolStripMenuItem.Name = "社長ランキング１５００位ToolStripMenuItem"
        Me.社長ランキング１５００位ToolStripMenuItem.Text = "社長ランキング５００"
        Me.エグゼクティブランキング１５００位ToolStripMenuItem.Name = "エグゼクティブランキング１５００位ToolStripMenuItem"
        Me.エグゼクティブランキング１５００位ToolStripMenuItem.Text = "エグゼクティブランキング５００"
        Me.営業マンランキング１５００位ToolStripMenuItem.Name = "営業マンランキング１５００位ToolStripMenuItem"
        Me.営業マンランキング１５００位ToolStripMenuItem.Text = "営業マンランキング５００"
        Me.ビジネスランキング１５００位ToolStripMenuItem.Name = "ビジネスランキング１５００位ToolStripMenuItem"
        Me.ビジネスランキング１５００位ToolStripMenuItem.Text = "ビジネスランキング５００"
        Me.会社経営ランキング１５００位ToolStripMenuItem.Name = "会社経営ランキング１５００位ToolStripMenuItem"
        Me.会社経営ランキング１５００位ToolStripMenuItem.Text = "会社経営ランキング５００"
        Me.起業ベンチャーランキング１５００位ToolStripMenuItem.Name = "起業ベンチャーランキング１５００位ToolStripMenuItem"
        Me.起業ベンチャーランキング１５００位ToolStripMenuItem.Text = "起業＿ベンチャーランキング５００"
        Me.クリエイターランキング１５００位ToolStripMenuItem.Name = "クリエイターランキング１５００位ToolStripMenuItem"
        Me.クリエイターランキング１５００位ToolStripMenuItem.Text = "クリエイターランキング５００"
        Me.エンジニアランキング１５００位ToolStripMenuItem.Name = "エンジニアランキング１５００位ToolStripMenuItem"
        Me.エンジニアランキング１５００位ToolStripMenuItem.Text = "エンジニアランキング５００"
        Me.コンサルタントランキング１５００位ToolStripMenuItem.Name = "コンサルタントランキング１５００位ToolStripMenuItem"
        Me.コンサルタントランキング１５００位ToolStripMenuItem.Text = "コンサルタントランキング５００"
        Me.広報ランキング１５００位ToolStripMenuItem.Name = "広報ランキング１５００位ToolStripMenuItem"
        Me.広報ランキング１５００位ToolStripMenuItem.Text = "広報ランキング５００"
        Me.人事ランキング１５００位ToolStripMenuItem.Name = "人事ランキング１５００位ToolStripMenuItem"
        Me.人事ランキング１５００位ToolStripMenuItem.Text = "人事ランキング５００"
        Me.広告マーケティングランキング１５００位ToolStripMenuItem.Name = "広告マーケティングランキング１５００位ToolStripMenuItem"
        Me.広告マーケティングランキング１５００位ToolStripMenuItem.Text = "広告＿マーケティングランキング５００"
        Me.先生ランキング１５００位ToolStripMenuItem.Name = "先生ランキング１５００位ToolStripMenuItem"
        Me.先生ランキング１５００位ToolStripMenuItem.Text = "先生ランキング５００"
        Me.公務員ランキング１５００位ToolStripMenuItem.Name = "公務員ランキング１５００位ToolStripMenuItem"
        Me.公務員ランキング１５００位ToolStripMenuItem.Text = "公務員ランキング５００"
        Me.アルバイトランキング１５００位ToolStripMenuItem.Name = "アルバイトランキング１５００位ToolStripMenuItem"
        Me.アルバイトランキング１５００位ToolStripMenuItem.Text = "アルバイトランキング５００"
        Me.ニートランキング１５００位ToolStripMenuItem.Name = "ニートランキング１５００位ToolStripMenuItem"
        Me.ニートランキング１５００位ToolStripMenuItem.Text = "ニートランキング５００"
        Me.転職ランキング１５００位ToolStripMenuItem.Name = "転職ランキング１５００位ToolStripMenuItem"
        Me.転職ランキング１５００位ToolStripMenuItem.Text = "転職ランキング５００"
        Me.就職活動ランキング１５００位ToolStripMenuItem.Name = "就職活動ランキング１５００位ToolStripMenuItem"
        Me.就職活動ランキング１５００位ToolStripMenuItem.Text = "就職活動ランキング５００"
        Me.MBAランキング１５００位ToolStripMenuItem.Name = "MBAランキング１５００位ToolStripMenuItem"
        Me.MBAランキング１５００位ToolStripMenuItem.Text = "MBAランキング５００"
        Me.漫画家イラストレーターランキング１５００位ToolStripMenuItem.Name = "漫画家イラストレーターランキング１５００位ToolStripMenuItem"
        Me.漫画家イラストレーターランキング１５００位ToolStripMenuItem.Text = "漫画家イラストレーターランキング５００"
        Me.主婦ランキング１５００位ToolStripMenuItem.Name = "主婦ランキング１５００位ToolStripMenuItem"
        Me.主婦ランキング１５００位ToolStripMenuItem.Text = "主婦ランキング５００"
        Me.ジャンル別ランキング4ToolStripMenuItem.Name = "ジャンル別ランキング4ToolStripMenuItem"
        Me.ジャンル別ランキング4ToolStripMenuItem.Text = "ジャンル別ランキング（４）"
        Me.ジャンル別ランキング4ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.のんびりOLランキング１５００位ToolStripMenuItem, Me.ぐうたらOLランキング１５００位ToolStripMenuItem, Me.ちびっこOLランキング１５００位ToolStripMenuItem, Me.キャリアウーマンランキング１５００位ToolStripMenuItem, Me.サラリーマンランキング１５００位ToolStripMenuItem, Me.ダメリーマンランキング１５００位ToolStripMenuItem, Me.平凡サラリーマンランキング１５００位ToolStripMenuItem, Me.真面目サラリーマンランキング１５００位ToolStripMenuItem, Me.新社会人ランキング１５００位ToolStripMenuItem, Me.社長ランキング１５００位ToolStripMenuItem, Me.エグゼクティブランキング１５００位ToolStripMenuItem, Me.営業マンランキング１５００位ToolStripMenuItem, Me.ビジネスランキング１５００位ToolStripMenuItem, Me.会社経営ランキング１５００位ToolStripMenuItem, Me.起業ベンチャーランキング１５００位ToolStripMenuItem, Me.クリエイターランキング１５００位ToolStripMenuItem, Me.エンジニアランキング１５００位ToolStripMenuItem, Me.コンサルタントランキング１５００位ToolStripMenuItem, Me.広報ランキング１５００位ToolStripMenuItem, Me.人事ランキング１５００位ToolStripMenuItem, Me.広告マーケティングランキング１５００位ToolStripMenuItem, Me.先生ランキング１５００位ToolStripMenuItem, Me.公務員ランキング１５００位ToolStripMenuItem, Me.アルバイトランキング１５００位ToolStripMenuItem, Me.ニートランキング１５００位ToolStripMenuItem, Me.転職ランキング１５００位ToolStripMenuItem, Me.就職活動ランキング１５００位ToolStripMenuItem, Me.MBAランキング１５００位ToolStripMenuItem, Me.漫画家イラストレーターランキング１５００位ToolStripMenuItem, Me.主婦ランキング１５００位ToolStripMenuItem})
        Me.子育てブログランキング１５００位ToolStripMenuItem.Name = "子育てブログランキング１５００位ToolStripMenuItem"
        Me.子育てブログランキング１５００位ToolStripMenuItem.Text = "子育てブログランキング５００"
        Me.新米主婦ランキング１５００位ToolStripMenuItem.Name = "新米主婦ランキング１５００位ToolStripMenuItem"
        Me.新米主婦ランキング１５００位ToolStripMenuItem.Text = "新米主婦ランキング５００"
        Me.新米ママランキング１５００位ToolStripMenuItem.Name = "新米ママランキング１５００位ToolStripMenuItem"
        Me.新米ママランキング１５００位ToolStripMenuItem.Text = "新米ママランキング５００"
        Me.ワーキングマザーランキング１５００位ToolStripMenuItem.Name = "ワーキングマザーランキング１５００位ToolStripMenuItem"
        Me.ワーキングマザーランキング１５００位ToolStripMenuItem.Text = "ワーキングマザーランキング５００"
        Me.プレママランキング１５００位ToolStripMenuItem.Name = "プレママランキング１５００位ToolStripMenuItem"
        Me.プレママランキング１５００位ToolStripMenuItem.Text = "プレママランキング５００"
        Me.ベビ待ちランキング１５００位ToolStripMenuItem.Name = "ベビ待ちランキング１５００位ToolStripMenuItem"
        Me.ベビ待ちランキング１５００位ToolStripMenuItem.Text = "ベビ待ちランキング５００"
        Me.結婚準備ランキング１５００位ToolStripMenuItem.Name = "結婚準備ランキング１５００位ToolStripMenuItem"
        Me.結婚準備ランキング１５００位ToolStripMenuItem.Text = "結婚準備ランキング５００"
        Me.結婚生活ランキング１５００位ToolStripMenuItem.Name = "結婚生活ランキング１５００位ToolStripMenuItem"
        Me.結婚生活ランキング１５００位ToolStripMenuItem.Text = "結婚生活ランキング５００"
        Me.国際結婚ランキング１５００位ToolStripMenuItem.Name = "国際結婚ランキング１５００位ToolStripMenuItem"
        Me.国際結婚ランキング１５００位ToolStripMenuItem.Text = "国際結婚ランキング５００"
        Me.妊娠出産ランキング１５００位ToolStripMenuItem.Name = "妊娠出産ランキング１５００位ToolStripMenuItem"
        Me.妊娠出産ランキング１５００位ToolStripMenuItem.Text = "妊娠＿出産ランキング５００"
        Me.婚活ブログランキング１５００位ToolStripMenuItem.Name = "婚活ブログランキング１５００位ToolStripMenuItem"
        Me.婚活ブログランキング１５００位ToolStripMenuItem.Text = "婚活ブログランキング５００"
        Me.子育てパパランキング１５００位ToolStripMenuItem.Name = "子育てパパランキング１５００位ToolStripMenuItem"
        Me.子育てパパランキング１５００位ToolStripMenuItem.Text = "子育てパパブログランキング５００"
        Me.食べ歩きランキング１５００位ToolStripMenuItem.Name = "食べ歩きランキング１５００位ToolStripMenuItem"
        Me.食べ歩きランキング１５００位ToolStripMenuItem.Text = "食べ歩きランキング５００"
        Me.モグモグブログランキング１５００位ToolStripMenuItem.Name = "モグモグブログランキング１５００位ToolStripMenuItem"
        Me.モグモグブログランキング１５００位ToolStripMenuItem.Text = "モグモグブログランキング５００"
        Me.料理レシピランキング１５００位ToolStripMenuItem.Name = "料理レシピランキング１５００位ToolStripMenuItem"
        Me.料理レシピランキング１５００位ToolStripMenuItem.Text = "料理＿レシピランキング５００"
        Me.お酒ワインランキング１５００位ToolStripMenuItem.Name = "お酒ワインランキング１５００位ToolStripMenuItem"
        Me.お酒ワインランキング１５００位ToolStripMenuItem.Text = "お酒＿ワインランキング５００"
        Me.スイーツランキング１５００位ToolStripMenuItem.Name = "スイーツランキング１５００位ToolStripMenuItem"
        Me.スイーツランキング１５００位ToolStripMenuItem.Text = "スイーツランキング５００"
        Me.B級グルメランキング１５００位ToolStripMenuItem.Name = "B級グルメランキング１５００位ToolStripMenuItem"
        Me.B級グルメランキング１５００位ToolStripMenuItem.Text = "B級グルメランキング５００"
        Me.カレーランキング１５００位ToolStripMenuItem.Name = "カレーランキング１５００位ToolStripMenuItem"
        Me.カレーランキング１５００位ToolStripMenuItem.Text = "カレーランキング５００"
        Me.ラーメンランキング１５００位ToolStripMenuItem.Name = "ラーメンランキング１５００位ToolStripMenuItem"
        Me.ラーメンランキング１５００位ToolStripMenuItem.Text = "ラーメンランキング５００"
        Me.OLランチランキング１５００位ToolStripMenuItem.Name = "OLランチランキング１５００位ToolStripMenuItem"
        Me.OLランチランキング１５００位ToolStripMenuItem.Text = "OLランチランキング５００"
        Me.カフェランキング１５００位ToolStripMenuItem.Name = "カフェランキング１５００位ToolStripMenuItem"
        Me.カフェランキング１５００位ToolStripMenuItem.Text = "カフェランキング５００"
        Me.おうちゴハンランキング１５００位ToolStripMenuItem.Name = "おうちゴハンランキング１５００位ToolStripMenuItem"
        Me.おうちゴハンランキング１５００位ToolStripMenuItem.Text = "おうちゴハンランキング５００"
        Me.お弁当ランキング１５００位ToolStripMenuItem.Name = "お弁当ランキング１５００位ToolStripMenuItem"
        Me.お弁当ランキング１５００位ToolStripMenuItem.Text = "お弁当ランキング５００"
        Me.パンランキング１５００位ToolStripMenuItem.Name = "パンランキング１５００位ToolStripMenuItem"
        Me.パンランキング１５００位ToolStripMenuItem.Text = "パンランキング５００"
        Me.ネイルランキング１５００位ToolStripMenuItem.Name = "ネイルランキング１５００位ToolStripMenuItem"
        Me.ネイルランキング１５００位ToolStripMenuItem.Text = "ネイルランキング５００"
        Me.ビューティーランキング１５００位ToolStripMenuItem.Name = "ビューティーランキング１５００位ToolStripMenuItem"
        Me.ビューティーランキング１５００位ToolStripMenuItem.Text = "ビューティーランキング５００"
        Me.ダイエットランキング１５００位ToolStripMenuItem.Name = "ダイエットランキング１５００位ToolStripMenuItem"
        Me.ダイエットランキング１５００位ToolStripMenuItem.Text = "ダイエットランキング５００"
        Me.ファッションランキング１５００位ToolStripMenuItem.Name = "ファッションランキング１５００位ToolStripMenuItem"
        Me.ファッションランキング１５００位ToolStripMenuItem.Text = "ファッションランキング５００"
        Me.プチプラランキング１５００位ToolStripMenuItem.Name = "プチプラランキング１５００位ToolStripMenuItem"
        Me.プチプラランキング１５００位ToolStripMenuItem.Text = "プチプラランキング５００"
        Me.ジャンル別ランキング5ToolStripMenuItem.Name = "ジャンル別ランキング5ToolStripMenuItem"
        Me.ジャンル別ランキング5ToolStripMenuItem.Text = "ジャンル別ランキング（５）"
        Me.ジャンル別ランキング5ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.子育てブログランキング１５００位ToolStripMenuItem, Me.新米主婦ランキング１５００位ToolStripMenuItem, Me.新米ママランキング１５００位ToolStripMenuItem, Me.ワーキングマザーランキング１５００位ToolStripMenuItem, Me.プレママランキング１５００位ToolStripMenuItem, Me.ベビ待ちランキング１５００位ToolStripMenuItem, Me.結婚準備ランキング１５００位ToolStripMenuItem, Me.結婚生活ランキング１５００位ToolStripMenuItem, Me.国際結婚ランキング１５００位ToolStripMenuItem, Me.妊娠出産ランキング１５００位ToolStripMenuItem, Me.婚活ブログランキング１５００位ToolStripMenuItem, Me.子育てパパランキング１５００位ToolStripMenuItem, Me.食べ歩きランキング１５００位ToolStripMenuItem, Me.モグモグブログランキング１５００位ToolStripMenuItem, Me.料理レシピランキング１５００位ToolStripMenuItem, Me.お酒ワインランキング１５００位ToolStripMenuItem, Me.スイーツランキング１５００位ToolStripMenuItem, Me.B級グルメランキング１５００位ToolStripMenuItem, Me.カレーランキング１５００位ToolStripMenuItem, Me.ラーメンランキング１５００位ToolStripMenuItem, Me.OLランチランキング１５００位ToolStripMenuItem, Me.カフェランキング１５００位ToolStripMenuItem, Me.おうちゴハンランキング１５００位ToolStripMenuItem, Me.お弁当ランキング１５００位ToolStripMenuItem, Me.パンランキング１５００位ToolStripMenuItem, Me.ネイルランキング１５００位ToolStripMenuItem, Me.ビューティーランキング１５００位ToolStripMenuItem, Me.ダイエットランキング１５００位ToolStripMenuItem, Me.ファッションランキング１５００位ToolStripMenuItem, Me.プチプラランキング１５００位ToolStripMenuItem})
        Me.クラウンジュエルランキング１５００位ToolStripMenuItem.Name = "クラウンジュエルランキング１５００位ToolStripMenuItem"
        Me.クラウンジュエルランキング１５００位ToolStripMenuItem.Text = "クラウンジュエルランキング５００"
        Me.神戸コレクションランキング１５００位ToolStripMenuItem.Name = "神戸コレクションランキング１５００位ToolStripMenuItem"
        Me.神戸コレクションランキング１５００位ToolStripMenuItem.Text = "神戸コレクションランキング５００"
        Me.Pureblogランキング１５００位ToolStripMenuItem.Name = "Pureblogランキング１５００位ToolStripMenuItem"
        Me.Pureblogランキング１５００位ToolStripMenuItem.Text = "Pureblogランキング５００"
        Me.アロマランキング１５００位ToolStripMenuItem.Name = "アロマランキング１５００位ToolStripMenuItem"
        Me.アロマランキング１５００位ToolStripMenuItem.Text = "アロマランキング５００"
        Me.着物和装ランキング１５００位ToolStripMenuItem.Name = "着物和装ランキング１５００位ToolStripMenuItem"
        Me.着物和装ランキング１５００位ToolStripMenuItem.Text = "着物和装ランキング５００"
        Me.芸能情報ランキング１５００位ToolStripMenuItem.Name = "芸能情報ランキング１５００位ToolStripMenuItem"
        Me.芸能情報ランキング１５００位ToolStripMenuItem.Text = "芸能情報ランキング５００"
        Me.ゴシップランキング１５００位ToolStripMenuItem.Name = "ゴシップランキング１５００位ToolStripMenuItem"
        Me.ゴシップランキング１５００位ToolStripMenuItem.Text = "ゴシップランキング５００"
        Me.ニュース全般ランキング１５００位ToolStripMenuItem.Name = "ニュース全般ランキング１５００位ToolStripMenuItem"
        Me.ニュース全般ランキング１５００位ToolStripMenuItem.Text = "ニュース全般ランキング５００"
        Me.アイドル情報ランキング１５００位ToolStripMenuItem.Name = "アイドル情報ランキング１５００位ToolStripMenuItem"
        Me.アイドル情報ランキング１５００位ToolStripMenuItem.Text = "アイドル情報ランキング５００"
        Me.演劇ランキング１５００位ToolStripMenuItem.Name = "演劇ランキング１５００位ToolStripMenuItem"
        Me.演劇ランキング１５００位ToolStripMenuItem.Text = "演劇ランキング５００"
        Me.お笑いランキング１５００位ToolStripMenuItem.Name = "お笑いランキング１５００位ToolStripMenuItem"
        Me.お笑いランキング１５００位ToolStripMenuItem.Text = "お笑いランキング５００"
        Me.韓流スタードラマランキング１５００位ToolStripMenuItem.Name = "韓流スタードラマランキング１５００位ToolStripMenuItem"
        Me.韓流スタードラマランキング１５００位ToolStripMenuItem.Text = "韓流スター＿ドラマランキン５００"
        Me.声優ランキング１５００位ToolStripMenuItem.Name = "声優ランキング１５００位ToolStripMenuItem"
        Me.声優ランキング１５００位ToolStripMenuItem.Text = "声優ランキング５００"
        Me.元芸能人ランキング１５００位ToolStripMenuItem.Name = "元芸能人ランキング１５００位ToolStripMenuItem"
        Me.元芸能人ランキング１５００位ToolStripMenuItem.Text = "元芸能人ランキング５００"
        Me.テレビ出演経験者ランキング１５００位ToolStripMenuItem.Name = "テレビ出演経験者ランキング１５００位ToolStripMenuItem"
        Me.テレビ出演経験者ランキング１５００位ToolStripMenuItem.Text = "テレビ出演経験者ランキング５００"
        Me.ネットアイドルランキング１５００位ToolStripMenuItem.Name = "ネットアイドルランキング１５００位ToolStripMenuItem"
        Me.ネットアイドルランキング１５００位ToolStripMenuItem.Text = "ネットアイドルランキング５００"
        Me.海外ドラマランキング１５００位ToolStripMenuItem.Name = "海外ドラマランキング１５００位ToolStripMenuItem"
        Me.海外ドラマランキング１５００位ToolStripMenuItem.Text = "海外ドラマランキング５００"
        Me.絵日記ランキング１５００位ToolStripMenuItem.Name = "絵日記ランキング１５００位ToolStripMenuItem"
        Me.絵日記ランキング１５００位ToolStripMenuItem.Text = "絵日記ランキング５００"
        Me.コマブログランキング１５００位ToolStripMenuItem.Name = "コマブログランキング１５００位ToolStripMenuItem"
        Me.コマブログランキング１５００位ToolStripMenuItem.Text = "４コマブログランキング５００"
        Me.イラストランキング１５００位ToolStripMenuItem.Name = "イラストランキング１５００位ToolStripMenuItem"
        Me.イラストランキング１５００位ToolStripMenuItem.Text = "イラストランキング５００"
        Me.小説ランキング１５００位ToolStripMenuItem.Name = "小説ランキング１５００位ToolStripMenuItem"
        Me.小説ランキング１５００位ToolStripMenuItem.Text = "小説ランキング５００"
        Me.恋愛小説ランキング１５００位ToolStripMenuItem.Name = "恋愛小説ランキング１５００位ToolStripMenuItem"
        Me.恋愛小説ランキング１５００位ToolStripMenuItem.Text = "恋愛小説ランキング５００"
        Me.エッセイランキング１５００位ToolStripMenuItem.Name = "エッセイランキング１５００位ToolStripMenuItem"
        Me.エッセイランキング１５００位ToolStripMenuItem.Text = "エッセイランキング５００"
        Me.ポエムランキング１５００位ToolStripMenuItem.Name = "ポエムランキング１５００位ToolStripMenuItem"
        Me.ポエムランキング１５００位ToolStripMenuItem.Text = "ポエムランキング５００"
        Me.恋愛ランキング１５００位ToolStripMenuItem.Name = "恋愛ランキング１５００位ToolStripMenuItem"
        Me.恋愛ランキング１５００位ToolStripMenuItem.Text = "恋愛ランキング５００"
        Me.国際恋愛ランキング１５００位ToolStripMenuItem.Name = "国際恋愛ランキング１５００位ToolStripMenuItem"
        Me.国際恋愛ランキング１５００位ToolStripMenuItem.Text = "国際恋愛ランキング５００"
        Me.遠距離恋愛ランキング１５００位ToolStripMenuItem.Name = "遠距離恋愛ランキング１５００位ToolStripMenuItem"
        Me.遠距離恋愛ランキング１５００位ToolStripMenuItem.Text = "遠距離恋愛ランキング５００"
        Me.片想いランキング１５００位ToolStripMenuItem.Name = "片想いランキング１５００位ToolStripMenuItem"
        Me.片想いランキング１５００位ToolStripMenuItem.Text = "片想いランキング５００"
        Me.猫ランキング１５００位ToolStripMenuItem.Name = "猫ランキング１５００位ToolStripMenuItem"
        Me.猫ランキング１５００位ToolStripMenuItem.Text = "猫ランキング５００"
        Me.犬ランキング１５００位ToolStripMenuItem.Name = "犬ランキング１５００位ToolStripMenuItem"
        Me.犬ランキング１５００位ToolStripMenuItem.Text = "犬ランキング５００"
        Me.ジャンル別ランキング6ToolStripMenuItem.Name = "ジャンル別ランキング6ToolStripMenuItem"
        Me.ジャンル別ランキング6ToolStripMenuItem.Text = "ジャンル別ランキング（６）"
        Me.ジャンル別ランキング6ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.クラウンジュエルランキング１５００位ToolStripMenuItem, Me.神戸コレクションランキング１５００位ToolStripMenuItem, Me.Pureblogランキング１５００位ToolStripMenuItem, Me.アロマランキング１５００位ToolStripMenuItem, Me.着物和装ランキング１５００位ToolStripMenuItem, Me.芸能情報ランキング１５００位ToolStripMenuItem, Me.ゴシップランキング１５００位ToolStripMenuItem, Me.ニュース全般ランキング１５００位ToolStripMenuItem, Me.アイドル情報ランキング１５００位ToolStripMenuItem, Me.演劇ランキング１５００位ToolStripMenuItem, Me.お笑いランキング１５００位ToolStripMenuItem, Me.韓流スタードラマランキング１５００位ToolStripMenuItem, Me.声優ランキング１５００位ToolStripMenuItem, Me.元芸能人ランキング１５００位ToolStripMenuItem, Me.テレビ出演経験者ランキング１５００位ToolStripMenuItem, Me.ネットアイドルランキング１５００位ToolStripMenuItem, Me.海外ドラマランキング１５００位ToolStripMenuItem, Me.絵日記ランキング１５００位ToolStripMenuItem, Me.コマブログランキング１５００位ToolStripMenuItem, Me.イラストランキング１５００位ToolStripMenuItem, Me.小説ランキング１５００位ToolStripMenuItem, Me.恋愛小説ランキング１５００位ToolStripMenuItem, Me.エッセイランキング１５００位ToolStripMenuItem, Me.ポエムランキング１５００位ToolStripMenuItem, Me.恋愛ランキング１５００位ToolStripMenuItem, Me.国際恋愛ランキング１５００位ToolStripMenuItem, Me.遠距離恋愛ランキング１５００位ToolStripMenuItem, Me.片想いランキング１５００位ToolStripMenuItem, Me.猫ランキング１５００位ToolStripMenuItem, Me.犬ランキング１５００位ToolStripMenuItem})
        Me.ペットランキング１５００位ToolStripMenuItem.Name = "ペットランキング１５００位ToolStripMenuItem"
        Me.ペットランキング１５００位ToolStripMenuItem.Text = "ペットランキング５００"
        Me.ウサギランキング１５００位ToolStripMenuItem.Name = "ウサギランキング１５００位ToolStripMenuItem"
        Me.ウサギランキング１５００位ToolStripMenuItem.Text = "ウサギランキング５００"
        Me.熱帯魚ランキング１５００位ToolStripMenuItem.Name = "熱帯魚ランキング１５００位ToolStripMenuItem"
        Me.熱帯魚ランキング１５００位ToolStripMenuItem.Text = "熱帯魚ランキング５００"
        Me.一人暮らしランキング１５００位ToolStripMenuItem.Name = "一人暮らしランキング１５００位ToolStripMenuItem"
        Me.一人暮らしランキング１５００位ToolStripMenuItem.Text = "一人暮らしランキング５００"
        Me.二人暮らしランキング１５００位ToolStripMenuItem.Name = "二人暮らしランキング１５００位ToolStripMenuItem"
        Me.二人暮らしランキング１５００位ToolStripMenuItem.Text = "二人暮らしランキング５００"
        Me.都会暮らしランキング１５００位ToolStripMenuItem.Name = "都会暮らしランキング１５００位ToolStripMenuItem"
        Me.都会暮らしランキング１５００位ToolStripMenuItem.Text = "都会暮らしランキング５００"
        Me.田舎暮らしランキング１５００位ToolStripMenuItem.Name = "田舎暮らしランキング１５００位ToolStripMenuItem"
        Me.田舎暮らしランキング１５００位ToolStripMenuItem.Text = "田舎暮らしランキング５００"
        Me.島暮らしランキング１５００位ToolStripMenuItem.Name = "島暮らしランキング１５００位ToolStripMenuItem"
        Me.島暮らしランキング１５００位ToolStripMenuItem.Text = "島暮らしランキング５００"
        Me.南国暮らしランキング１５００位ToolStripMenuItem.Name = "南国暮らしランキング１５００位ToolStripMenuItem"
        Me.南国暮らしランキング１５００位ToolStripMenuItem.Text = "南国暮らしランキング５００"
        Me.海外生活ランキング１５００位ToolStripMenuItem.Name = "海外生活ランキング１５００位ToolStripMenuItem"
        Me.海外生活ランキング１５００位ToolStripMenuItem.Text = "海外生活ランキング５００"
        Me.放浪ランキング１５００位ToolStripMenuItem.Name = "放浪ランキング１５００位ToolStripMenuItem"
        Me.放浪ランキング１５００位ToolStripMenuItem.Text = "放浪ランキング５００"
        Me.留学ランキング１５００位ToolStripMenuItem.Name = "留学ランキング１５００位ToolStripMenuItem"
        Me.留学ランキング１５００位ToolStripMenuItem.Text = "留学ランキング５００"
        Me.旅行ランキング１５００位ToolStripMenuItem.Name = "旅行ランキング１５００位ToolStripMenuItem"
        Me.旅行ランキング１５００位ToolStripMenuItem.Text = "旅行ランキング５００"
        Me.アーリーリタイヤランキング１５００位ToolStripMenuItem.Name = "アーリーリタイヤランキング１５００位ToolStripMenuItem"
        Me.アーリーリタイヤランキング１５００位ToolStripMenuItem.Text = "アーリーリタイヤランキング５００"
        Me.農業ランキング１５００位ToolStripMenuItem.Name = "農業ランキング１５００位ToolStripMenuItem"
        Me.農業ランキング１５００位ToolStripMenuItem.Text = "農業ランキング５００"
        Me.ロハスランキング１５００位ToolStripMenuItem.Name = "ロハスランキング１５００位ToolStripMenuItem"
        Me.ロハスランキング１５００位ToolStripMenuItem.Text = "ロハスランキング５００"
        Me.エコライフランキング１５００位ToolStripMenuItem.Name = "エコライフランキング１５００位ToolStripMenuItem"
        Me.エコライフランキング１５００位ToolStripMenuItem.Text = "エコライフランキング５００"
        Me.住まいインテリアランキング１５００位ToolStripMenuItem.Name = "住まいインテリアランキング１５００位ToolStripMenuItem"
        Me.住まいインテリアランキング１５００位ToolStripMenuItem.Text = "住まい＿インテリアランキング５００"
        Me.建物訪問ランキング１５００位ToolStripMenuItem.Name = "建物訪問ランキング１５００位ToolStripMenuItem"
        Me.建物訪問ランキング１５００位ToolStripMenuItem.Text = "建物訪問ランキング５００"
        Me.ボランティアランキング１５００位ToolStripMenuItem.Name = "ボランティアランキング１５００位ToolStripMenuItem"
        Me.ボランティアランキング１５００位ToolStripMenuItem.Text = "ボランティアランキング５００"
        Me.ハワイランキング１５００位ToolStripMenuItem.Name = "ハワイランキング１５００位ToolStripMenuItem"
        Me.ハワイランキング１５００位ToolStripMenuItem.Text = "ハワイランキング５００"
        Me.健康医療ランキング１５００位ToolStripMenuItem.Name = "健康医療ランキング１５００位ToolStripMenuItem"
        Me.健康医療ランキング１５００位ToolStripMenuItem.Text = "健康＿医療ランキング５００"
        Me.資格キャリアランキング１５００位ToolStripMenuItem.Name = "資格キャリアランキング１５００位ToolStripMenuItem"
        Me.資格キャリアランキング１５００位ToolStripMenuItem.Text = "資格＿キャリアランキング５００"
        Me.学び教育ランキング１５００位ToolStripMenuItem.Name = "学び教育ランキング１５００位ToolStripMenuItem"
        Me.学び教育ランキング１５００位ToolStripMenuItem.Text = "学び＿教育ランキング５００"
        Me.法律裁判ランキング１５００位ToolStripMenuItem.Name = "法律裁判ランキング１５００位ToolStripMenuItem"
        Me.法律裁判ランキング１５００位ToolStripMenuItem.Text = "法律＿裁判ランキング５００"
        Me.金融マネーランキング１５００位ToolStripMenuItem.Name = "金融マネーランキング１５００位ToolStripMenuItem"
        Me.金融マネーランキング１５００位ToolStripMenuItem.Text = "金融＿マネーランキング５００"
        Me.政治経済ランキング１５００位ToolStripMenuItem.Name = "政治経済ランキング１５００位ToolStripMenuItem"
        Me.政治経済ランキング１５００位ToolStripMenuItem.Text = "政治＿経済ランキング５００"
        Me.地域情報ランキング１５００位ToolStripMenuItem.Name = "地域情報ランキング１５００位ToolStripMenuItem"
        Me.地域情報ランキング１５００位ToolStripMenuItem.Text = "地域情報ランキング５００"
        Me.海外情報ランキング１５００位ToolStripMenuItem.Name = "海外情報ランキング１５００位ToolStripMenuItem"
        Me.海外情報ランキング１５００位ToolStripMenuItem.Text = "海外情報ランキング５００"
        Me.お散歩ランキング１５００位ToolStripMenuItem.Name = "お散歩ランキング１５００位ToolStripMenuItem"
        Me.お散歩ランキング１５００位ToolStripMenuItem.Text = "お散歩ランキング５００"
        Me.ジャンル別ランキング7ToolStripMenuItem.Name = "ジャンル別ランキング7ToolStripMenuItem"
        Me.ジャンル別ランキング7ToolStripMenuItem.Text = "ジャンル別ランキング（７）"
        Me.ジャンル別ランキング7ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ペットランキング１５００位ToolStripMenuItem, Me.ウサギランキング１５００位ToolStripMenuItem, Me.熱帯魚ランキング１５００位ToolStripMenuItem, Me.一人暮らしランキング１５００位ToolStripMenuItem, Me.二人暮らしランキング１５００位ToolStripMenuItem, Me.都会暮らしランキング１５００位ToolStripMenuItem, Me.田舎暮らしランキング１５００位ToolStripMenuItem, Me.島暮らしランキング１５００位ToolStripMenuItem, Me.南国暮らしランキング１５００位ToolStripMenuItem, Me.海外生活ランキング１５００位ToolStripMenuItem, Me.放浪ランキング１５００位ToolStripMenuItem, Me.留学ランキング１５００位ToolStripMenuItem, Me.旅行ランキング１５００位ToolStripMenuItem, Me.アーリーリタイヤランキング１５００位ToolStripMenuItem, Me.農業ランキング１５００位ToolStripMenuItem, Me.ロハスランキング１５００位ToolStripMenuItem, Me.エコライフランキング１５００位ToolStripMenuItem, Me.住まいインテリアランキング１５００位ToolStripMenuItem, Me.建物訪問ランキング１５００位ToolStripMenuItem, Me.ボランティアランキング１５００位ToolStripMenuItem, Me.ハワイランキング１５００位ToolStripMenuItem, Me.健康医療ランキング１５００位ToolStripMenuItem, Me.資格キャリアランキング１５００位ToolStripMenuItem, Me.学び教育ランキング１５００位ToolStripMenuItem, Me.法律裁判ランキング１５００位ToolStripMenuItem, Me.金融マネーランキング１５００位ToolStripMenuItem, Me.政治経済ランキング１５００位ToolStripMenuItem, Me.地域情報ランキング１５００位ToolStripMenuItem, Me.海外情報ランキング１５００位ToolStripMenuItem, Me.お散歩ランキング１５００位ToolStripMenuItem})
        Me.お出かけランキング１５００位ToolStripMenuItem.Name = "お出かけランキング１５００位ToolStripMenuItem"
        Me.お出かけランキング１５００位ToolStripMenuItem.Text = "お出かけランキング５００"
        Me.お買い物ランキング１５００位ToolStripMenuItem.Name = "お買い物ランキング１５００位ToolStripMenuItem"
        Me.お買い物ランキング１５００位ToolStripMenuItem.Text = "お買い物ランキング５００"
        Me.写真カメラランキング１５００位ToolStripMenuItem.Name = "写真カメラランキング１５００位ToolStripMenuItem"
        Me.写真カメラランキング１５００位ToolStripMenuItem.Text = "写真＿カメラランキング５００"
        Me.写メブログランキング１５００位ToolStripMenuItem.Name = "写メブログランキング１５００位ToolStripMenuItem"
        Me.写メブログランキング１５００位ToolStripMenuItem.Text = "写メブログランキング５００"
        Me.フォトブログランキング１５００位ToolStripMenuItem.Name = "フォトブログランキング１５００位ToolStripMenuItem"
        Me.フォトブログランキング１５００位ToolStripMenuItem.Text = "フォトブログランキング５００"
        Me.デコメブログランキング１５００位ToolStripMenuItem.Name = "デコメブログランキング１５００位ToolStripMenuItem"
        Me.デコメブログランキング１５００位ToolStripMenuItem.Text = "デコメブログランキング５００"
        Me.ギャンブルランキング１５００位ToolStripMenuItem.Name = "ギャンブルランキング１５００位ToolStripMenuItem"
        Me.ギャンブルランキング１５００位ToolStripMenuItem.Text = "ギャンブルランキング５００"
        Me.競馬ランキング１５００位ToolStripMenuItem.Name = "競馬ランキング１５００位ToolStripMenuItem"
        Me.競馬ランキング１５００位ToolStripMenuItem.Text = "競馬ランキング５００"
        Me.パチンコパチスロランキング１５００位ToolStripMenuItem.Name = "パチンコパチスロランキング１５００位ToolStripMenuItem"
        Me.パチンコパチスロランキング１５００位ToolStripMenuItem.Text = "パチンコ＿パチスロランキング５００"
        Me.アウトドアランキング１５００位ToolStripMenuItem.Name = "アウトドアランキング１５００位ToolStripMenuItem"
        Me.アウトドアランキング１５００位ToolStripMenuItem.Text = "アウトドアランキング５００"
        Me.釣りランキング１５００位ToolStripMenuItem.Name = "釣りランキング１５００位ToolStripMenuItem"
        Me.釣りランキング１５００位ToolStripMenuItem.Text = "釣りランキング５００"
        Me.ゲームランキング１５００位ToolStripMenuItem.Name = "ゲームランキング１５００位ToolStripMenuItem"
        Me.ゲームランキング１５００位ToolStripMenuItem.Text = "ゲームランキング５００"
        Me.オンラインゲームランキング１５００位ToolStripMenuItem.Name = "オンラインゲームランキング１５００位ToolStripMenuItem"
        Me.オンラインゲームランキング１５００位ToolStripMenuItem.Text = "オンラインゲームランキング５００"
        Me.コスプレランキング１５００位ToolStripMenuItem.Name = "コスプレランキング１５００位ToolStripMenuItem"
        Me.コスプレランキング１５００位ToolStripMenuItem.Text = "コスプレランキング５００"
        Me.映画テレビランキング１５００位ToolStripMenuItem.Name = "映画テレビランキング１５００位ToolStripMenuItem"
        Me.映画テレビランキング１５００位ToolStripMenuItem.Text = "映画＿テレビランキング５００"
        Me.漫画アニメランキング１５００位ToolStripMenuItem.Name = "漫画アニメランキング１５００位ToolStripMenuItem"
        Me.漫画アニメランキング１５００位ToolStripMenuItem.Text = "漫画＿アニメランキング５００"
        Me.本読書ランキング１５００位ToolStripMenuItem.Name = "本読書ランキング１５００位ToolStripMenuItem"
        Me.本読書ランキング１５００位ToolStripMenuItem.Text = "本＿読書ランキング５００"
        Me.音楽ランキング１５００位ToolStripMenuItem.Name = "音楽ランキング１５００位ToolStripMenuItem"
        Me.音楽ランキング１５００位ToolStripMenuItem.Text = "音楽ランキング５００"
        Me.JPOPランキング１５００位ToolStripMenuItem.Name = "JPOPランキング１５００位ToolStripMenuItem"
        Me.JPOPランキング１５００位ToolStripMenuItem.Text = "J-POPランキング５００"
        Me.洋楽ランキング１５００位ToolStripMenuItem.Name = "洋楽ランキング１５００位ToolStripMenuItem"
        Me.洋楽ランキング１５００位ToolStripMenuItem.Text = "洋楽ランキング５００"
        Me.V系ランキング１５００位ToolStripMenuItem.Name = "V系ランキング１５００位ToolStripMenuItem"
        Me.V系ランキング１５００位ToolStripMenuItem.Text = "V系ランキング５００"
        Me.ハンドメイドランキング１５００位ToolStripMenuItem.Name = "ハンドメイドランキング１５００位ToolStripMenuItem"
        Me.ハンドメイドランキング１５００位ToolStripMenuItem.Text = "ハンドメイドランキング５００"
        Me.花ガーデニングランキング１５００位ToolStripMenuItem.Name = "花ガーデニングランキング１５００位ToolStripMenuItem"
        Me.花ガーデニングランキング１５００位ToolStripMenuItem.Text = "花＿ガーデニングランキング５００"
        Me.デザインアートランキング１５００位ToolStripMenuItem.Name = "デザインアートランキング１５００位ToolStripMenuItem"
        Me.デザインアートランキング１５００位ToolStripMenuItem.Text = "デザイン＿アートランキング５００"
        Me.陶芸ランキング１５００位ToolStripMenuItem.Name = "陶芸ランキング１５００位ToolStripMenuItem"
        Me.陶芸ランキング１５００位ToolStripMenuItem.Text = "陶芸ランキング５００"
        Me.神社仏閣仏像ランキング１５００位ToolStripMenuItem.Name = "神社仏閣仏像ランキング１５００位ToolStripMenuItem"
        Me.神社仏閣仏像ランキング１５００位ToolStripMenuItem.Text = "神社仏閣＿仏像ランキング５００"
        Me.テーマパーク遊園地ランキング１５００位ToolStripMenuItem.Name = "テーマパーク遊園地ランキング１５００位ToolStripMenuItem"
        Me.テーマパーク遊園地ランキング１５００位ToolStripMenuItem.Text = "テーマパーク＿遊園地ランキング５００"
        Me.歴史好きランキング１５００位ToolStripMenuItem.Name = "歴史好きランキング１５００位ToolStripMenuItem"
        Me.歴史好きランキング１５００位ToolStripMenuItem.Text = "歴史好きランキング５００"
        Me.占いランキング１５００位ToolStripMenuItem.Name = "占いランキング１５００位ToolStripMenuItem"
        Me.占いランキング１５００位ToolStripMenuItem.Text = "占いランキング５００"
        Me.温泉ランキング１５００位ToolStripMenuItem.Name = "温泉ランキング１５００位ToolStripMenuItem"
        Me.温泉ランキング１５００位ToolStripMenuItem.Text = "温泉ランキング５００"
        Me.ジャンル別ランキング8ToolStripMenuItem.Name = "ジャンル別ランキング8ToolStripMenuItem"
        Me.ジャンル別ランキング8ToolStripMenuItem.Text = "ジャンル別ランキング（８）"
        Me.ジャンル別ランキング8ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.お出かけランキング１５００位ToolStripMenuItem, Me.お買い物ランキング１５００位ToolStripMenuItem, Me.写真カメラランキング１５００位ToolStripMenuItem, Me.写メブログランキング１５００位ToolStripMenuItem, Me.フォトブログランキング１５００位ToolStripMenuItem, Me.デコメブログランキング１５００位ToolStripMenuItem, Me.ギャンブルランキング１５００位ToolStripMenuItem, Me.競馬ランキング１５００位ToolStripMenuItem, Me.パチンコパチスロランキング１５００位ToolStripMenuItem, Me.アウトドアランキング１５００位ToolStripMenuItem, Me.釣りランキング１５００位ToolStripMenuItem, Me.ゲームランキング１５００位ToolStripMenuItem, Me.オンラインゲームランキング１５００位ToolStripMenuItem, Me.コスプレランキング１５００位ToolStripMenuItem, Me.映画テレビランキング１５００位ToolStripMenuItem, Me.漫画アニメランキング１５００位ToolStripMenuItem, Me.本読書ランキング１５００位ToolStripMenuItem, Me.音楽ランキング１５００位ToolStripMenuItem, Me.JPOPランキング１５００位ToolStripMenuItem, Me.洋楽ランキング１５００位ToolStripMenuItem, Me.V系ランキング１５００位ToolStripMenuItem, Me.ハンドメイドランキング１５００位ToolStripMenuItem, Me.花ガーデニングランキング１５００位ToolStripMenuItem, Me.デザインアートランキング１５００位ToolStripMenuItem, Me.陶芸ランキング１５００位ToolStripMenuItem, Me.神社仏閣仏像ランキング１５００位ToolStripMenuItem, Me.テーマパーク遊園地ランキング１５００位ToolStripMenuItem, Me.歴史好きランキング１５００位ToolStripMenuItem, Me.占いランキング１５００位ToolStripMenuItem, Me.温泉ランキング１５００位ToolStripMenuItem})
        Me.習い事ランキング１５００位ToolStripMenuItem.Name = "習い事ランキング１５００位ToolStripMenuItem"
        Me.習い事ランキング１５００位ToolStripMenuItem.Text = "習い事ランキング５００"
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "語学ランキング５００"
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Text = "ダンスランキング５００"
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Text = "サンプル＿モニターランキング５００"
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Text = "自動車＿乗り物ランキング５００"
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Text = "バイクランキング５００"
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Text = "鉄道ランキング５００"
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Text = "自転車ランキング５００"
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Text = "コレクションランキング５００"
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Text = "キャラクターランキング５００"
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Text = "フィギュアランキング５００"
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Text = "プラモデルランキング５００"
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Text = "特撮ランキング５００"
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Text = "パソコンランキング５００"
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Text = "インターネットランキング５００"
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Text = "まとめサイトランキング５００"
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Text = "お小遣いランキング５００"
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Text = "節約＿貯金ランキング５００"
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Text = "アフィリエイトランキング５００"
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Text = "スポーツランキング５００"
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Text = "サッカーランキング５００"
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Text = "Verdyランキング５００"
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Text = "野球ランキング５００"
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Text = "ゴルフランキング５００"
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Text = "スポーツ観戦ランキング５００"
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Text = "ジョギング＿マラソンランキング５００"
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Text = "イベントランキング５００"
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Text = "家電ランキング５００"
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Text = "マリンスポーツランキング５００"
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Text = "ウィンタースポーツランキング５００"
        Me.ジャンル別ランキング9ToolStripMenuItem.Name = "ジャンル別ランキング9ToolStripMenuItem"
        Me.ジャンル別ランキング9ToolStripMenuItem.Text = "ジャンル別ランキング（９）"
        Me.ジャンル別ランキング9ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.習い事ランキング１５００位ToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36})
        Me.日びのできごとランキング１５００位ToolStripMenuItem.Name = "日びのできごとランキング１５００位ToolStripMenuItem"
        Me.日びのできごとランキング１５００位ToolStripMenuItem.Text = "日びのできごとランキング"
        Me.ひとことブログランキング１５００位ToolStripMenuItem.Name = "ひとことブログランキング１５００位ToolStripMenuItem"
        Me.ひとことブログランキング１５００位ToolStripMenuItem.Text = "ひとことブログランキング"
        Me.自虐ネタランキング１５００位ToolStripMenuItem.Name = "自虐ネタランキング１５００位ToolStripMenuItem"
        Me.自虐ネタランキング１５００位ToolStripMenuItem.Text = "自虐ネタランキング"
        Me.たわごとランキング１５００位ToolStripMenuItem.Name = "たわごとランキング１５００位ToolStripMenuItem"
        Me.たわごとランキング１５００位ToolStripMenuItem.Text = "たわごとランキング"
        Me.ひとりごとランキング１５００位ToolStripMenuItem.Name = "ひとりごとランキング１５００位ToolStripMenuItem"
        Me.ひとりごとランキング１５００位ToolStripMenuItem.Text = "ひとりごとランキング"
        Me.観察ブログランキング１５００位ToolStripMenuItem.Name = "観察ブログランキング１５００位ToolStripMenuItem"
        Me.観察ブログランキング１５００位ToolStripMenuItem.Text = "観察ブログランキング"
        Me.妄想ブログランキング１５００位ToolStripMenuItem.Name = "妄想ブログランキング１５００位ToolStripMenuItem"
        Me.妄想ブログランキング１５００位ToolStripMenuItem.Text = "妄想ブログランキング"
        Me.書籍化ブログランキング１５００位ToolStripMenuItem.Name = "書籍化ブログランキング１５００位ToolStripMenuItem"
        Me.書籍化ブログランキング１５００位ToolStripMenuItem.Text = "書籍化ブログランキング"
        Me.自叙伝ランキング１５００位ToolStripMenuItem.Name = "自叙伝ランキング１５００位ToolStripMenuItem"
        Me.自叙伝ランキング１５００位ToolStripMenuItem.Text = "自叙伝ランキング"
        Me.私の履歴書ランキング１５００位ToolStripMenuItem.Name = "私の履歴書ランキング１５００位ToolStripMenuItem"
        Me.私の履歴書ランキング１５００位ToolStripMenuItem.Text = "私の履歴書ランキング"
        Me.備忘録ランキング１５００位ToolStripMenuItem.Name = "備忘録ランキング１５００位ToolStripMenuItem"
        Me.備忘録ランキング１５００位ToolStripMenuItem.Text = "備忘録ランキング"
        Me.ネタ帳ランキング１５００位ToolStripMenuItem.Name = "ネタ帳ランキング１５００位ToolStripMenuItem"
        Me.ネタ帳ランキング１５００位ToolStripMenuItem.Text = "ネタ帳ランキング"
        Me.アメブロ批評ランキング１５００位ToolStripMenuItem.Name = "アメブロ批評ランキング１５００位ToolStripMenuItem"
        Me.アメブロ批評ランキング１５００位ToolStripMenuItem.Text = "アメブロ批評ランキング"
        Me.部活サークルランキング１５００位ToolStripMenuItem.Name = "部活サークルランキング１５００位ToolStripMenuItem"
        Me.部活サークルランキング１５００位ToolStripMenuItem.Text = "部活＿サークルランキング"
        Me.グループ団体ランキング１５００位ToolStripMenuItem.Name = "グループ団体ランキング１５００位ToolStripMenuItem"
        Me.グループ団体ランキング１５００位ToolStripMenuItem.Text = "グループ＿団体ランキング"
        Me.ブログ初心者ランキング１５００位ToolStripMenuItem.Name = "ブログ初心者ランキング１５００位ToolStripMenuItem"
        Me.ブログ初心者ランキング１５００位ToolStripMenuItem.Text = "ブログ初心者ランキング"
        Me.癒しランキング１５００位ToolStripMenuItem.Name = "癒しランキング１５００位ToolStripMenuItem"
        Me.癒しランキング１５００位ToolStripMenuItem.Text = "癒しランキング"
        Me.禁煙ランキング１５００位ToolStripMenuItem.Name = "禁煙ランキング１５００位ToolStripMenuItem"
        Me.禁煙ランキング１５００位ToolStripMenuItem.Text = "禁煙ランキング"
        Me.闘病ランキング１５００位ToolStripMenuItem.Name = "闘病ランキング１５００位ToolStripMenuItem"
        Me.闘病ランキング１５００位ToolStripMenuItem.Text = "闘病ランキング"
        Me.関西ランキング１５００位ToolStripMenuItem.Name = "関西ランキング１５００位ToolStripMenuItem"
        Me.関西ランキング１５００位ToolStripMenuItem.Text = "関西ランキング"
        Me.アメーバピグランキング１５００位ToolStripMenuItem.Name = "アメーバピグランキング１５００位ToolStripMenuItem"
        Me.アメーバピグランキング１５００位ToolStripMenuItem.Text = "アメーバピグランキング"
        Me.プーぺガールランキング１５００位ToolStripMenuItem.Name = "プーぺガールランキング１５００位ToolStripMenuItem"
        Me.プーぺガールランキング１５００位ToolStripMenuItem.Text = "プーぺガールランキング"
        Me.ブログネタランキング１５００位ToolStripMenuItem.Name = "ブログネタランキング１５００位ToolStripMenuItem"
        Me.ブログネタランキング１５００位ToolStripMenuItem.Text = "ブログネタランキング"
        Me.AmebaPACOランキング１５００位ToolStripMenuItem.Name = "AmebaPACOランキング１５００位ToolStripMenuItem"
        Me.AmebaPACOランキング１５００位ToolStripMenuItem.Text = "AmebaPACOランキング"
        Me.ブーシュカランキング１５００位ToolStripMenuItem.Name = "ブーシュカランキング１５００位ToolStripMenuItem"
        Me.ブーシュカランキング１５００位ToolStripMenuItem.Text = "ブーシュカランキング"
        Me.Amebaなうランキング１５００位ToolStripMenuItem.Name = "Amebaなうランキング１５００位ToolStripMenuItem"
        Me.Amebaなうランキング１５００位ToolStripMenuItem.Text = "Amebaなうランキング"
        Me.のほほんToolStripMenuItem49.Name = "のほほんToolStripMenuItem49"
        Me.のほほんToolStripMenuItem49.Text = "のほほんブログランキング"
        Me.グルメランキング５００ToolStripMenuItem.Name = "グルメランキング５００ToolStripMenuItem"
        Me.グルメランキング５００ToolStripMenuItem.Text = "グルメランキング"
        Me.ジャンル別ランキング10ToolStripMenuItem.Name = "ジャンル別ランキング10ToolStripMenuItem"
        Me.ジャンル別ランキング10ToolStripMenuItem.Text = "ジャンル別ランキング（１０）"
        Me.ジャンル別ランキング10ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.日びのできごとランキング１５００位ToolStripMenuItem, Me.ひとことブログランキング１５００位ToolStripMenuItem, Me.自虐ネタランキング１５００位ToolStripMenuItem, Me.たわごとランキング１５００位ToolStripMenuItem, Me.ひとりごとランキング１５００位ToolStripMenuItem, Me.観察ブログランキング１５００位ToolStripMenuItem, Me.妄想ブログランキング１５００位ToolStripMenuItem, Me.書籍化ブログランキング１５００位ToolStripMenuItem, Me.自叙伝ランキング１５００位ToolStripMenuItem, Me.私の履歴書ランキング１５００位ToolStripMenuItem, Me.備忘録ランキング１５００位ToolStripMenuItem, Me.ネタ帳ランキング１５００位ToolStripMenuItem, Me.アメブロ批評ランキング１５００位ToolStripMenuItem, Me.部活サークルランキング１５００位ToolStripMenuItem, Me.グループ団体ランキング１５００位ToolStripMenuItem, Me.ブログ初心者ランキング１５００位ToolStripMenuItem, Me.癒しランキング１５００位ToolStripMenuItem, Me.禁煙ランキング１５００位ToolStripMenuItem, Me.闘病ランキング１５００位ToolStripMenuItem, Me.関西ランキング１５００位ToolStripMenuItem, Me.アメーバピグランキング１５００位ToolStripMenuItem, Me.プーぺガールランキング１５００位ToolStripMenuItem, Me.ブログネタランキング１５００位ToolStripMenuItem, Me.AmebaPACOランキング１５００位ToolStripMenuItem, Me.ブーシュカランキング１５００位ToolStripMenuItem, Me.Amebaなうランキング１５００位ToolStripMenuItem, Me.のほほんToolStripMenuItem49, Me.グルメランキング５００ToolStripMenuItem})
        Me.ジャンル別ランキングToolStripMenuItem.Name = "ジャンル別ランキングToolStripMenuItem"
        Me.ジャンル別ランキングToolStripMenuItem.Text = "ジャンル別ランキング"
        Me.ジャンル別ランキングToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ジャンル別ランキング1ToolStripMenuItem, Me.ジャンル別ランキング2ToolStripMenuItem, Me.ジャンル別ランキング3ToolStripMenuItem, Me.ジャンル別ランキング4ToolStripMenuItem, Me.ジャンル別ランキング5ToolStripMenuItem, Me.ジャンル別ランキング6ToolStripMenuItem, Me.ジャンル別ランキング7ToolStripMenuItem, Me.ジャンル別ランキング8ToolStripMenuItem, Me.ジャンル別ランキング9ToolStripMenuItem, Me.ジャンル別ランキング10ToolStripMenuItem})
        Me.全てのジャンル１１００００ブログに足あとペタToolStripMenuItem.Name = "全てのジャンル１１００００ブログに足あとペタToolStripMenuItem"
        Me.全てのジャンル１１００００ブログに足あとペタToolStripMenuItem.Text = "月間総合ランキング"
        Me.全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem.Name = "全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem"
        Me.全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem.Text = "デイリー総合ランキング"
        Me.総合ランキングToolStripMenuItem.Name = "総合ランキングToolStripMenuItem"
        Me.総合ランキングToolStripMenuItem.Text = "総合ランキング"
        Me.総合ランキングToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.全てのジャンル１１００００ブログに足あとペタToolStripMenuItem, Me.全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem})
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Text = "今日ついたペタに感謝のペタ返し"
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Text = "ついたペタ２０名分"
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Text = "ついたペタ４０名分"
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Text = "ついたペタ６０名分"
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Text = "ついたペタ８０名分"
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Text = "ついたペタ１００名分"
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Text = "ついたペタ２００名分"
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Text = "ついたペタ３００名分"
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Text = "ついたペタ４００名分"
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Text = "ついたペタ５００名分"
        Me.感謝のペタ返しToolStripMenuItem.Name = "感謝のペタ返しToolStripMenuItem"
        Me.感謝のペタ返しToolStripMenuItem.Text = "感謝のペタ返し"
        Me.感謝のペタ返しToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripMenuItem49, Me.ToolStripMenuItem41, Me.ToolStripMenuItem50, Me.ToolStripMenuItem40, Me.ToolStripMenuItem53, Me.ToolStripMenuItem52, Me.ToolStripMenuItem51})
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Text = "つけたペタ２０名分"
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Text = "つけたペタ４０名分"
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Text = "つけたペタ６０名分"
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Text = "つけたペタ８０名分"
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Text = "つけたペタ１００名分"
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Text = "つけたペタ２００名分"
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Text = "つけたペタ３００名分"
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Text = "つけたペタ４００名分"
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Text = "つけたペタ５００名分"
        Me.もう一度ペタペタ帳１ページ２０名分ToolStripMenuItem.Name = "もう一度ペタペタ帳１ページ２０名分ToolStripMenuItem"
        Me.もう一度ペタペタ帳１ページ２０名分ToolStripMenuItem.Text = "もう一度ペタペタ帳１ページ２０名分"
        Me.もう一度ペタペタ帳２ページ４０名分ToolStripMenuItem.Name = "もう一度ペタペタ帳２ページ４０名分ToolStripMenuItem"
        Me.もう一度ペタペタ帳２ページ４０名分ToolStripMenuItem.Text = "もう一度ペタペタ帳２ページ４０名分"
        Me.もう一度ペタペタ帳３ページ６０名分ToolStripMenuItem.Name = "もう一度ペタペタ帳３ページ６０名分ToolStripMenuItem"
        Me.もう一度ペタペタ帳３ページ６０名分ToolStripMenuItem.Text = "もう一度ペタペタ帳３ページ６０名分"
        Me.もう一度ペタペタ帳４ページ８０名分ToolStripMenuItem.Name = "もう一度ペタペタ帳４ページ８０名分ToolStripMenuItem"
        Me.もう一度ペタペタ帳４ページ８０名分ToolStripMenuItem.Text = "もう一度ペタペタ帳４ページ８０名分"
        Me.もう一度ペタToolStripMenuItem.Name = "もう一度ペタToolStripMenuItem"
        Me.もう一度ペタToolStripMenuItem.Text = "もう一度ペタ"
        Me.もう一度ペタToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem62, Me.ToolStripMenuItem61, Me.ToolStripMenuItem60, Me.ToolStripMenuItem59, Me.ToolStripMenuItem58, Me.ToolStripMenuItem56, Me.ToolStripMenuItem55, Me.ToolStripMenuItem54, Me.ToolStripMenuItem63, Me.もう一度ペタペタ帳１ページ２０名分ToolStripMenuItem, Me.もう一度ペタペタ帳２ページ４０名分ToolStripMenuItem, Me.もう一度ペタペタ帳３ページ６０名分ToolStripMenuItem, Me.もう一度ペタペタ帳４ページ８０名分ToolStripMenuItem})
        Me.ペタToolStripMenuItem.Name = "ペタToolStripMenuItem"
        Me.ペタToolStripMenuItem.Text = "ペタ"
        Me.ペタToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.感謝のペタ返しToolStripMenuItem, Me.もう一度ペタToolStripMenuItem})
        Me.自分の読者リストToolStripMenuItem.Name = "自分の読者リストToolStripMenuItem"
        Me.自分の読者リストToolStripMenuItem.Text = "自分の読者リスト"
        Me.あなたの読者にペタToolStripMenuItem.Name = "あなたの読者にペタToolStripMenuItem"
        Me.あなたの読者にペタToolStripMenuItem.Text = "あなたの読者にペタ"
        Me.読者になったブログ一覧ペタToolStripMenuItem.Name = "読者になったブログ一覧ペタToolStripMenuItem"
        Me.読者になったブログ一覧ペタToolStripMenuItem.Text = "読者になったブログ一覧"
        Me.読者になったブログにペタToolStripMenuItem.Name = "読者になったブログにペタToolStripMenuItem"
        Me.読者になったブログにペタToolStripMenuItem.Text = "読者になったブログにペタ"
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Text = "アメンバー承認した人"
        Me.アメンバーに承認した人にペタToolStripMenuItem.Name = "アメンバーに承認した人にペタToolStripMenuItem"
        Me.アメンバーに承認した人にペタToolStripMenuItem.Text = "アメンバーに承認した人にペタ"
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Text = "アメンバーに申請した人"
        Me.アメンバーに申請した人にペタToolStripMenuItem.Name = "アメンバーに申請した人にペタToolStripMenuItem"
        Me.アメンバーに申請した人にペタToolStripMenuItem.Text = "アメンバーに申請した人にペタ"
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Text = "他人の読者リスト"
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Text = "他人の承認したアメンバー"
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Text = "他人の承認してくれたアメンバー"
        Me.読者アメンバーToolStripMenuItem.Name = "読者アメンバーToolStripMenuItem"
        Me.読者アメンバーToolStripMenuItem.Text = "読者・アメンバー"
        Me.読者アメンバーToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.自分の読者リストToolStripMenuItem, Me.あなたの読者にペタToolStripMenuItem, Me.読者になったブログ一覧ペタToolStripMenuItem, Me.読者になったブログにペタToolStripMenuItem, Me.ToolStripMenuItem43, Me.アメンバーに承認した人にペタToolStripMenuItem, Me.ToolStripMenuItem44, Me.アメンバーに申請した人にペタToolStripMenuItem, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48})
        Me.全てのジャンル３０００１４００００ブログに足あとペタToolStripMenuItem.Name = "全てのジャンル３０００１４００００ブログに足あとペタToolStripMenuItem"
        Me.全てのジャンル３０００１４００００ブログに足あとペタToolStripMenuItem.Text = "グルっぽ"
        Me.group_ToolStripMenuItem.Name = "group_ToolStripMenuItem"
        Me.group_ToolStripMenuItem.Text = "グルっぽメンバー"
        Me.全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem.Name = "全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem"
        Me.全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem.Text = "Amebaなう公式"
        Me.nowペタToolStripMenuItem.Name = "nowペタToolStripMenuItem"
        Me.nowペタToolStripMenuItem.Text = "フォローされている人"
        Me.なうペタToolStripMenuItem.Name = "なうペタToolStripMenuItem"
        Me.なうペタToolStripMenuItem.Text = "フォローしている人"
        Me.グルっぽなうToolStripMenuItem.Name = "グルっぽなうToolStripMenuItem"
        Me.グルっぽなうToolStripMenuItem.Text = "グルっぽ・なう"
        Me.グルっぽなうToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.全てのジャンル３０００１４００００ブログに足あとペタToolStripMenuItem, Me.group_ToolStripMenuItem, Me.全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem, Me.nowペタToolStripMenuItem, Me.なうペタToolStripMenuItem})
        Me.ペタ除外者リストToolStripMenuItem.Name = "ペタ除外者リストToolStripMenuItem"
        Me.ペタ除外者リストToolStripMenuItem.Text = "ペタ除外者リスト"
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Text = "設定"
        Me.設定ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ペタ除外者リストToolStripMenuItem})
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ジャンル別ランキングToolStripMenuItem, Me.総合ランキングToolStripMenuItem, Me.ペタToolStripMenuItem, Me.読者アメンバーToolStripMenuItem, Me.グルっぽなうToolStripMenuItem, Me.設定ToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "戻る"
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "進む"
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "更新"
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Text = "停止"
        Me.グルっぽButton20.Name = "グルっぽButton20"
        Me.グルっぽButton20.Text = "グルっぽ"
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Text = "メンバー"
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "なう公式"
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "フォロー"
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "除外リスト"
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Text = "ペタ除外"
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "設定"
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "ヘルプ"
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "HP"
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "問合せ"
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "ショップ"
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "オークション"
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Text = "PW管理"
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "同期"
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "情報"
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "終了"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton4, Me.ToolStripButton18, Me.グルっぽButton20, Me.ToolStripButton19, Me.ToolStripButton9, Me.ToolStripButton7, Me.ToolStripButton6, Me.ToolStripButton21, Me.ToolStripButton13, Me.ToolStripButton12, Me.ToolStripButton5, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton17, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripButton3})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Text = "ログイン確認中"
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.WebBrowser4)
        Me.TabPage1.Text = "ブラウザ"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Name = "TabPage1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 15)
        Me.Label12.Text = "Amebaアカウント設定"
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 40)
        Me.Label13.Text = "ログインするアカウントを選んで「ログイン」を押してください。"
        Me.Label13.Name = "Label13"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(20, 75)
        Me.RadioButton11.Text = "アカウント1"
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Name = "RadioButton11"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(130, 78)
        Me.Label10.Text = "ID"
        Me.Label10.Name = "Label10"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(160, 75)
        Me.TextBox1.Size = New System.Drawing.Size(160, 19)
        Me.TextBox1.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox1
        Me.TextBox1.Name = "TextBox1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(335, 78)
        Me.Label11.Text = "パスワード"
        Me.Label11.Name = "Label11"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Location = New System.Drawing.Point(410, 75)
        Me.TextBox2.Size = New System.Drawing.Size(160, 19)
        Me.TextBox2.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox2
        Me.TextBox2.Name = "TextBox2"
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(20, 110)
        Me.RadioButton22.Text = "アカウント2"
        Me.RadioButton22.Name = "RadioButton22"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(130, 113)
        Me.Label14.Text = "ID"
        Me.Label14.Name = "Label14"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Location = New System.Drawing.Point(160, 110)
        Me.TextBox3.Size = New System.Drawing.Size(160, 19)
        Me.TextBox3.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox3
        Me.TextBox3.Name = "TextBox3"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(335, 113)
        Me.Label15.Text = "パスワード"
        Me.Label15.Name = "Label15"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.Location = New System.Drawing.Point(410, 110)
        Me.TextBox4.Size = New System.Drawing.Size(160, 19)
        Me.TextBox4.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox4
        Me.TextBox4.Name = "TextBox4"
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(20, 145)
        Me.RadioButton33.Text = "アカウント3"
        Me.RadioButton33.Name = "RadioButton33"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(130, 148)
        Me.Label16.Text = "ID"
        Me.Label16.Name = "Label16"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.Location = New System.Drawing.Point(160, 145)
        Me.TextBox5.Size = New System.Drawing.Size(160, 19)
        Me.TextBox5.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox5
        Me.TextBox5.Name = "TextBox5"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(335, 148)
        Me.Label17.Text = "パスワード"
        Me.Label17.Name = "Label17"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Location = New System.Drawing.Point(410, 145)
        Me.TextBox6.Size = New System.Drawing.Size(160, 19)
        Me.TextBox6.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox6
        Me.TextBox6.Name = "TextBox6"
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(20, 180)
        Me.RadioButton44.Text = "アカウント4"
        Me.RadioButton44.Name = "RadioButton44"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(130, 183)
        Me.Label18.Text = "ID"
        Me.Label18.Name = "Label18"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Location = New System.Drawing.Point(160, 180)
        Me.TextBox7.Size = New System.Drawing.Size(160, 19)
        Me.TextBox7.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox7
        Me.TextBox7.Name = "TextBox7"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(335, 183)
        Me.Label19.Text = "パスワード"
        Me.Label19.Name = "Label19"
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.Location = New System.Drawing.Point(410, 180)
        Me.TextBox8.Size = New System.Drawing.Size(160, 19)
        Me.TextBox8.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox8
        Me.TextBox8.Name = "TextBox8"
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(20, 215)
        Me.RadioButton55.Text = "アカウント5"
        Me.RadioButton55.Name = "RadioButton55"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(130, 218)
        Me.Label20.Text = "ID"
        Me.Label20.Name = "Label20"
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.Location = New System.Drawing.Point(160, 215)
        Me.TextBox9.Size = New System.Drawing.Size(160, 19)
        Me.TextBox9.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox9
        Me.TextBox9.Name = "TextBox9"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(335, 218)
        Me.Label21.Text = "パスワード"
        Me.Label21.Name = "Label21"
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.WindowsApplication2010_4_13.My.MySettings.Default, "TextBox10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox10.Location = New System.Drawing.Point(410, 215)
        Me.TextBox10.Size = New System.Drawing.Size(160, 19)
        Me.TextBox10.Text = Global.WindowsApplication2010_4_13.My.MySettings.Default.TextBox10
        Me.TextBox10.Name = "TextBox10"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(160, 255)
        Me.Button3.Size = New System.Drawing.Size(120, 28)
        Me.Button3.Text = "ログイン"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Name = "Button3"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 295)
        Me.Label22.Text = "ログイン後、ログイン状態を確認します。"
        Me.Label22.Name = "Label22"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.RadioButton11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.RadioButton22)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.RadioButton33)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.RadioButton44)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.TextBox7)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.RadioButton55)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.TextBox9)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.TextBox10)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Text = "設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Name = "TabPage2"
        '
        'RadioButton1ブログ記事
        '
        Me.RadioButton1ブログ記事.AutoSize = True
        Me.RadioButton1ブログ記事.Location = New System.Drawing.Point(20, 15)
        Me.RadioButton1ブログ記事.Text = "ブログ記事のペタ"
        Me.RadioButton1ブログ記事.Name = "RadioButton1ブログ記事"
        '
        'RadioButton1ブログ
        '
        Me.RadioButton1ブログ.AutoSize = True
        Me.RadioButton1ブログ.Location = New System.Drawing.Point(190, 15)
        Me.RadioButton1ブログ.Text = "ブログのペタ"
        Me.RadioButton1ブログ.Checked = True
        Me.RadioButton1ブログ.Name = "RadioButton1ブログ"
        '
        'RadioButton2プロフィール
        '
        Me.RadioButton2プロフィール.AutoSize = True
        Me.RadioButton2プロフィール.Location = New System.Drawing.Point(360, 15)
        Me.RadioButton2プロフィール.Text = "プロフィールのペタ"
        Me.RadioButton2プロフィール.Name = "RadioButton2プロフィール"
        '
        'RadioButton3なう
        '
        Me.RadioButton3なう.AutoSize = True
        Me.RadioButton3なう.Location = New System.Drawing.Point(20, 40)
        Me.RadioButton3なう.Text = "なうのペタ"
        Me.RadioButton3なう.Name = "RadioButton3なう"
        '
        'RadioButton2グルッぽ
        '
        Me.RadioButton2グルッぽ.AutoSize = True
        Me.RadioButton2グルッぽ.Location = New System.Drawing.Point(190, 40)
        Me.RadioButton2グルッぽ.Text = "グルっぽのペタ"
        Me.RadioButton2グルッぽ.Name = "RadioButton2グルッぽ"
        '
        'RadioButton4空白
        '
        Me.RadioButton4空白.AutoSize = True
        Me.RadioButton4空白.Location = New System.Drawing.Point(360, 40)
        Me.RadioButton4空白.Text = "種類なしのペタ"
        Me.RadioButton4空白.Name = "RadioButton4空白"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(20, 65)
        Me.RadioButton1.Text = "ペタ（１）"
        Me.RadioButton1.Name = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(190, 65)
        Me.RadioButton2.Text = "ペタ（２）"
        Me.RadioButton2.Name = "RadioButton2"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(360, 65)
        Me.RadioButton3.Text = "ペタ（３）"
        Me.RadioButton3.Name = "RadioButton3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 95)
        Me.Label6.Text = "終了後に閉じる"
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(200, 95)
        Me.Label7.Text = "待ち時間"
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(380, 95)
        Me.Label8.Text = "読込ページ"
        Me.Label8.Name = "Label8"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(20, 115)
        Me.ComboBox1.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(200, 115)
        Me.ComboBox2.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox2.Name = "ComboBox2"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(380, 115)
        Me.ComboBox3.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(20, 150)
        Me.Button2.Size = New System.Drawing.Size(150, 30)
        Me.Button2.Text = "削除スタート"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(200, 155)
        Me.ProgressBar1.Maximum = 150
        Me.ProgressBar1.Size = New System.Drawing.Size(330, 20)
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'ListBox1
        '
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(20, 195)
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox1.Size = New System.Drawing.Size(330, 280)
        Me.ListBox1.Name = "ListBox1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(370, 200)
        Me.Label9.Text = "今回の削除数"
        Me.Label9.Name = "Label9"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(470, 200)
        Me.Label3.Text = "0"
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(370, 225)
        Me.Label4.Text = "削除数の合計"
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(470, 225)
        Me.Label5.Text = "0"
        Me.Label5.Name = "Label5"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(370, 260)
        Me.Button1.Size = New System.Drawing.Size(160, 28)
        Me.Button1.Text = "エクスポート"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(370, 300)
        Me.Button4.Size = New System.Drawing.Size(160, 28)
        Me.Button4.Text = "IEキャッシュ削除"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Name = "Button4"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.RadioButton1ブログ記事)
        Me.TabPage4.Controls.Add(Me.RadioButton1ブログ)
        Me.TabPage4.Controls.Add(Me.RadioButton2プロフィール)
        Me.TabPage4.Controls.Add(Me.RadioButton3なう)
        Me.TabPage4.Controls.Add(Me.RadioButton2グルッぽ)
        Me.TabPage4.Controls.Add(Me.RadioButton4空白)
        Me.TabPage4.Controls.Add(Me.RadioButton1)
        Me.TabPage4.Controls.Add(Me.RadioButton2)
        Me.TabPage4.Controls.Add(Me.RadioButton3)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.ComboBox1)
        Me.TabPage4.Controls.Add(Me.ComboBox2)
        Me.TabPage4.Controls.Add(Me.ComboBox3)
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.ProgressBar1)
        Me.TabPage4.Controls.Add(Me.ListBox1)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Text = "ペタ削除"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabPage4.Name = "TabPage4"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Name = "TabControl1"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel1.Text = "ホームページ"
        Me.LinkLabel1.Name = "LinkLabel1"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel2.Text = "最新版の確認"
        Me.LinkLabel2.Name = "LinkLabel2"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.WebBrowser2)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Size = New System.Drawing.Size(220, 500)
        Me.Panel1.Name = "Panel1"
        Me.NotifyIcon1.Icon = System.Drawing.SystemIcons.Application
        Me.NotifyIcon1.Text = "Ameba ID リスト・ペタ削除"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = System.Drawing.SystemIcons.Application
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Ameba ID リスト・ペタ削除"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ダメ女ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小悪魔ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 腐女子ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 独身貴族ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ひとりもんランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バツイチランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自由人ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents メガネランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ろくでなしランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヒゲランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヲタクランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents のんだくれランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ほろよいランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents へべれけランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ひとでなしランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents あらくれランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents メタボランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 脱メタボランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツンデレランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LGBTランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ニューハーフランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アウトローランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ハードボイルドランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 元ギャル元ヤンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents セレブランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 美容コスメジャンル１４００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 健康ダイエットジャンル３１００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 出産子育てジャンル９０００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 料理食べ物ジャンル３７００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ドリンクお酒ジャンル９００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 生活インテリアジャンル６３００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ペットジャンル３６００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 園芸ジャンル１５００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 趣味ゲームジャンル６８００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 映画ＴＶジャンル１６００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 音楽ジャンル２４００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 旅行海外情報ジャンル３２００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 読書コミックジャンル２１００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents パソコン家電ジャンル１０００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アウトドア釣りジャンル１４００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents スポーツジャンル２８００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 車バイクジャンル１４００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自己満ブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジコチューブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents くだらないブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents つれづれブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 前向きブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents とほほブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ウキウキブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ワクワクブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ゴーゴーブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents おてんばブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ハツラツブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents カラフルブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 爆発ブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents どんぞこブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 崖っぷちブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 山アリ谷ありブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 人生これからブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 折り返しブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents モラトリアムブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 夢見がちブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 女子力アップブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents チャレンジブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 奮闘記ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ド根性ブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日々是精進ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents イケメンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ミーハーランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ネクラランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents めんどくさがりやランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ネガティ部ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小学生ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 中学生ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高校生ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大学生ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 平成生まれランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アラサーランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アラフォーランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アラフィフランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オヤジランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 団塊世代ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents シニアライフランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 受験生ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OLランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 地味OLランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents のんびりOLランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ぐうたらOLランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ちびっこOLランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents キャリアウーマンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents サラリーマンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ダメリーマンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 平凡サラリーマンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 真面目サラリーマンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新社会人ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 社長ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents エグゼクティブランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 営業マンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ビジネスランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 会社経営ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 起業ベンチャーランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents クリエイターランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents エンジニアランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コンサルタントランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 広報ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 人事ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 広告マーケティングランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 先生ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 公務員ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アルバイトランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ニートランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 転職ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 就職活動ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MBAランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 漫画家イラストレーターランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 主婦ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 子育てブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新米主婦ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新米ママランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ワーキングマザーランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents プレママランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ベビ待ちランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 結婚準備ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 結婚生活ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 国際結婚ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 妊娠出産ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 婚活ブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 子育てパパランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 食べ歩きランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents モグモグブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 料理レシピランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents お酒ワインランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents スイーツランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B級グルメランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents カレーランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ラーメンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OLランチランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents カフェランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents おうちゴハンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents お弁当ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents パンランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ネイルランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ビューティーランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ダイエットランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ファッションランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents プチプラランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents クラウンジュエルランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 神戸コレクションランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pureblogランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アロマランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 着物和装ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 芸能情報ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ゴシップランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ニュース全般ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アイドル情報ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 演劇ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents お笑いランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 韓流スタードラマランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 声優ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 元芸能人ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents テレビ出演経験者ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ネットアイドルランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 海外ドラマランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 絵日記ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コマブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents イラストランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小説ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 恋愛小説ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents エッセイランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ポエムランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 恋愛ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 国際恋愛ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 遠距離恋愛ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 片想いランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 猫ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 犬ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ペットランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ウサギランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 熱帯魚ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 一人暮らしランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 二人暮らしランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 都会暮らしランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 田舎暮らしランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 島暮らしランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 南国暮らしランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 海外生活ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 放浪ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 留学ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 旅行ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アーリーリタイヤランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 農業ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ロハスランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents エコライフランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 住まいインテリアランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 建物訪問ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ボランティアランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ハワイランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 健康医療ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 資格キャリアランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 学び教育ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 法律裁判ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 金融マネーランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 政治経済ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 地域情報ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 海外情報ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents お散歩ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents お出かけランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents お買い物ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写真カメラランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写メブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents フォトブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents デコメブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ギャンブルランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 競馬ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents パチンコパチスロランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アウトドアランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 釣りランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ゲームランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オンラインゲームランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コスプレランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 映画テレビランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 漫画アニメランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 本読書ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 音楽ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JPOPランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 洋楽ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents V系ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ハンドメイドランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 花ガーデニングランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents デザインアートランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 陶芸ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 神社仏閣仏像ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents テーマパーク遊園地ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 歴史好きランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 占いランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 温泉ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 習い事ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング9ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日びのできごとランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ひとことブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自虐ネタランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents たわごとランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ひとりごとランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 観察ブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 妄想ブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 書籍化ブログランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自叙伝ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 私の履歴書ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 備忘録ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ネタ帳ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アメブロ批評ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 部活サークルランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents グループ団体ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ブログ初心者ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 癒しランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 禁煙ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 闘病ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 関西ランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アメーバピグランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents プーぺガールランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ブログネタランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmebaPACOランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ブーシュカランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Amebaなうランキング１５００位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents のほほんToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents グルメランキング５００ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキング10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ジャンル別ランキングToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全てのジャンル１１００００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 総合ランキングToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 感謝のペタ返しToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem61 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem58 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents もう一度ペタペタ帳１ページ２０名分ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents もう一度ペタペタ帳２ページ４０名分ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents もう一度ペタペタ帳３ページ６０名分ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents もう一度ペタペタ帳４ページ８０名分ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents もう一度ペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自分の読者リストToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents あなたの読者にペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 読者になったブログ一覧ペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 読者になったブログにペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アメンバーに承認した人にペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents アメンバーに申請した人にペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 読者アメンバーToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全てのジャンル３０００１４００００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents group_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nowペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents なうペタToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents グルっぽなうToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ペタ除外者リストToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents グルっぽButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
