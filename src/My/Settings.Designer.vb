Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings 自動保存機能"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Setting() As String
            Get
                Return CType(Me("Setting"),String)
            End Get
            Set
                Me("Setting") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ＩＤを入力してね")>  _
        Public Property TextBox1() As String
            Get
                Return CType(Me("TextBox1"),String)
            End Get
            Set
                Me("TextBox1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("パスワード入力してね")>  _
        Public Property TextBox2() As String
            Get
                Return CType(Me("TextBox2"),String)
            End Get
            Set
                Me("TextBox2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TextBox3() As String
            Get
                Return CType(Me("TextBox3"),String)
            End Get
            Set
                Me("TextBox3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TextBox4() As String
            Get
                Return CType(Me("TextBox4"),String)
            End Get
            Set
                Me("TextBox4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TextBox5() As String
            Get
                Return CType(Me("TextBox5"),String)
            End Get
            Set
                Me("TextBox5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TextBox6() As String
            Get
                Return CType(Me("TextBox6"),String)
            End Get
            Set
                Me("TextBox6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TextBox7() As String
            Get
                Return CType(Me("TextBox7"),String)
            End Get
            Set
                Me("TextBox7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TextBox8() As String
            Get
                Return CType(Me("TextBox8"),String)
            End Get
            Set
                Me("TextBox8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TextBox9() As String
            Get
                Return CType(Me("TextBox9"),String)
            End Get
            Set
                Me("TextBox9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TextBox10() As String
            Get
                Return CType(Me("TextBox10"),String)
            End Get
            Set
                Me("TextBox10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property RadioButton1() As Boolean
            Get
                Return CType(Me("RadioButton1"),Boolean)
            End Get
            Set
                Me("RadioButton1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RadioButton2() As Boolean
            Get
                Return CType(Me("RadioButton2"),Boolean)
            End Get
            Set
                Me("RadioButton2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RadioButton3() As Boolean
            Get
                Return CType(Me("RadioButton3"),Boolean)
            End Get
            Set
                Me("RadioButton3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RadioButton4() As Boolean
            Get
                Return CType(Me("RadioButton4"),Boolean)
            End Get
            Set
                Me("RadioButton4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RadioButton5() As Boolean
            Get
                Return CType(Me("RadioButton5"),Boolean)
            End Get
            Set
                Me("RadioButton5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property From1RadioButton1() As Boolean
            Get
                Return CType(Me("From1RadioButton1"),Boolean)
            End Get
            Set
                Me("From1RadioButton1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton3() As Boolean
            Get
                Return CType(Me("From1RadioButton3"),Boolean)
            End Get
            Set
                Me("From1RadioButton3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton5() As Boolean
            Get
                Return CType(Me("From1RadioButton5"),Boolean)
            End Get
            Set
                Me("From1RadioButton5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton7() As Boolean
            Get
                Return CType(Me("From1RadioButton7"),Boolean)
            End Get
            Set
                Me("From1RadioButton7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton9() As Boolean
            Get
                Return CType(Me("From1RadioButton9"),Boolean)
            End Get
            Set
                Me("From1RadioButton9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton11() As Boolean
            Get
                Return CType(Me("From1RadioButton11"),Boolean)
            End Get
            Set
                Me("From1RadioButton11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton13() As Boolean
            Get
                Return CType(Me("From1RadioButton13"),Boolean)
            End Get
            Set
                Me("From1RadioButton13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton15() As Boolean
            Get
                Return CType(Me("From1RadioButton15"),Boolean)
            End Get
            Set
                Me("From1RadioButton15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton17() As Boolean
            Get
                Return CType(Me("From1RadioButton17"),Boolean)
            End Get
            Set
                Me("From1RadioButton17") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton19() As Boolean
            Get
                Return CType(Me("From1RadioButton19"),Boolean)
            End Get
            Set
                Me("From1RadioButton19") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton2() As Boolean
            Get
                Return CType(Me("From1RadioButton2"),Boolean)
            End Get
            Set
                Me("From1RadioButton2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton4() As Boolean
            Get
                Return CType(Me("From1RadioButton4"),Boolean)
            End Get
            Set
                Me("From1RadioButton4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton6() As Boolean
            Get
                Return CType(Me("From1RadioButton6"),Boolean)
            End Get
            Set
                Me("From1RadioButton6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton8() As Boolean
            Get
                Return CType(Me("From1RadioButton8"),Boolean)
            End Get
            Set
                Me("From1RadioButton8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton10() As Boolean
            Get
                Return CType(Me("From1RadioButton10"),Boolean)
            End Get
            Set
                Me("From1RadioButton10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton12() As Boolean
            Get
                Return CType(Me("From1RadioButton12"),Boolean)
            End Get
            Set
                Me("From1RadioButton12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton14() As Boolean
            Get
                Return CType(Me("From1RadioButton14"),Boolean)
            End Get
            Set
                Me("From1RadioButton14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton16() As Boolean
            Get
                Return CType(Me("From1RadioButton16"),Boolean)
            End Get
            Set
                Me("From1RadioButton16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton18() As Boolean
            Get
                Return CType(Me("From1RadioButton18"),Boolean)
            End Get
            Set
                Me("From1RadioButton18") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property From1RadioButton20() As Boolean
            Get
                Return CType(Me("From1RadioButton20"),Boolean)
            End Get
            Set
                Me("From1RadioButton20") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ComboBox3")>  _
        Public Property ComboBox3() As String
            Get
                Return CType(Me("ComboBox3"),String)
            End Get
            Set
                Me("ComboBox3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 全てのジャンル１１００００ブログに足あとペタToolStripMenuItem() As Boolean
            Get
                Return CType(Me("全てのジャンル１１００００ブログに足あとペタToolStripMenuItem"),Boolean)
            End Get
            Set
                Me("全てのジャンル１１００００ブログに足あとペタToolStripMenuItem") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem() As Boolean
            Get
                Return CType(Me("全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem"),Boolean)
            End Get
            Set
                Me("全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property のジャンル１０００１２００００ブログに足あとペタToolStripMenuItem() As Boolean
            Get
                Return CType(Me("のジャンル１０００１２００００ブログに足あとペタToolStripMenuItem"),Boolean)
            End Get
            Set
                Me("のジャンル１０００１２００００ブログに足あとペタToolStripMenuItem") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DropDown")>  _
        Public Property ComboBox33() As Global.System.Windows.Forms.ComboBoxStyle
            Get
                Return CType(Me("ComboBox33"),Global.System.Windows.Forms.ComboBoxStyle)
            End Get
            Set
                Me("ComboBox33") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DropDown")>  _
        Public Property ComboBox333() As Global.System.Windows.Forms.ComboBoxStyle
            Get
                Return CType(Me("ComboBox333"),Global.System.Windows.Forms.ComboBoxStyle)
            End Get
            Set
                Me("ComboBox333") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("22")>  _
        Public Property ComboBox3333() As Integer
            Get
                Return CType(Me("ComboBox3333"),Integer)
            End Get
            Set
                Me("ComboBox3333") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ComboBox1() As String
            Get
                Return CType(Me("ComboBox1"),String)
            End Get
            Set
                Me("ComboBox1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Form1ComboBox3() As String
            Get
                Return CType(Me("Form1ComboBox3"),String)
            End Get
            Set
                Me("Form1ComboBox3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Form1ComboBox2() As String
            Get
                Return CType(Me("Form1ComboBox2"),String)
            End Get
            Set
                Me("Form1ComboBox2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Form1ComboBox1() As String
            Get
                Return CType(Me("Form1ComboBox1"),String)
            End Get
            Set
                Me("Form1ComboBox1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RadioButton55() As Boolean
            Get
                Return CType(Me("RadioButton55"),Boolean)
            End Get
            Set
                Me("RadioButton55") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 楽天タブ() As Boolean
            Get
                Return CType(Me("楽天タブ"),Boolean)
            End Get
            Set
                Me("楽天タブ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Amazonタブ() As Boolean
            Get
                Return CType(Me("Amazonタブ"),Boolean)
            End Get
            Set
                Me("Amazonタブ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 美容コスメ() As Boolean
            Get
                Return CType(Me("美容コスメ"),Boolean)
            End Get
            Set
                Me("美容コスメ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ファッション() As Boolean
            Get
                Return CType(Me("ファッション"),Boolean)
            End Get
            Set
                Me("ファッション") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Googleタブ() As Boolean
            Get
                Return CType(Me("Googleタブ"),Boolean)
            End Get
            Set
                Me("Googleタブ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 楽太郎HPタブ() As Boolean
            Get
                Return CType(Me("楽太郎HPタブ"),Boolean)
            End Get
            Set
                Me("楽太郎HPタブ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 画面最背面() As Boolean
            Get
                Return CType(Me("画面最背面"),Boolean)
            End Get
            Set
                Me("画面最背面") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 健康() As Boolean
            Get
                Return CType(Me("健康"),Boolean)
            End Get
            Set
                Me("健康") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 出産() As Boolean
            Get
                Return CType(Me("出産"),Boolean)
            End Get
            Set
                Me("出産") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 料理() As Boolean
            Get
                Return CType(Me("料理"),Boolean)
            End Get
            Set
                Me("料理") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ドリンク() As Boolean
            Get
                Return CType(Me("ドリンク"),Boolean)
            End Get
            Set
                Me("ドリンク") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property インテリア() As Boolean
            Get
                Return CType(Me("インテリア"),Boolean)
            End Get
            Set
                Me("インテリア") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ペット() As Boolean
            Get
                Return CType(Me("ペット"),Boolean)
            End Get
            Set
                Me("ペット") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 園芸() As Boolean
            Get
                Return CType(Me("園芸"),Boolean)
            End Get
            Set
                Me("園芸") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 趣味() As Boolean
            Get
                Return CType(Me("趣味"),Boolean)
            End Get
            Set
                Me("趣味") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 映画() As Boolean
            Get
                Return CType(Me("映画"),Boolean)
            End Get
            Set
                Me("映画") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 音楽() As Boolean
            Get
                Return CType(Me("音楽"),Boolean)
            End Get
            Set
                Me("音楽") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 旅行() As Boolean
            Get
                Return CType(Me("旅行"),Boolean)
            End Get
            Set
                Me("旅行") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 読書() As Boolean
            Get
                Return CType(Me("読書"),Boolean)
            End Get
            Set
                Me("読書") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property パソコン() As Boolean
            Get
                Return CType(Me("パソコン"),Boolean)
            End Get
            Set
                Me("パソコン") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property アウトドア() As Boolean
            Get
                Return CType(Me("アウトドア"),Boolean)
            End Get
            Set
                Me("アウトドア") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property スポーツ() As Boolean
            Get
                Return CType(Me("スポーツ"),Boolean)
            End Get
            Set
                Me("スポーツ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 車() As Boolean
            Get
                Return CType(Me("車"),Boolean)
            End Get
            Set
                Me("車") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property その他() As Boolean
            Get
                Return CType(Me("その他"),Boolean)
            End Get
            Set
                Me("その他") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 全てのジャンル() As Boolean
            Get
                Return CType(Me("全てのジャンル"),Boolean)
            End Get
            Set
                Me("全てのジャンル") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ラジオボタン１() As Boolean
            Get
                Return CType(Me("ラジオボタン１"),Boolean)
            End Get
            Set
                Me("ラジオボタン１") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ラジオボタン2() As Boolean
            Get
                Return CType(Me("ラジオボタン2"),Boolean)
            End Get
            Set
                Me("ラジオボタン2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ラジオボタン3() As Boolean
            Get
                Return CType(Me("ラジオボタン3"),Boolean)
            End Get
            Set
                Me("ラジオボタン3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ラジオボタン4() As Boolean
            Get
                Return CType(Me("ラジオボタン4"),Boolean)
            End Get
            Set
                Me("ラジオボタン4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ラジオボタン5() As Boolean
            Get
                Return CType(Me("ラジオボタン5"),Boolean)
            End Get
            Set
                Me("ラジオボタン5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ページ読込() As String
            Get
                Return CType(Me("ページ読込"),String)
            End Get
            Set
                Me("ページ読込") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DropDown")>  _
        Public Property ページ読込時間() As Global.System.Windows.Forms.ComboBoxStyle
            Get
                Return CType(Me("ページ読込時間"),Global.System.Windows.Forms.ComboBoxStyle)
            End Get
            Set
                Me("ページ読込時間") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ファッション１() As Boolean
            Get
                Return CType(Me("ファッション１"),Boolean)
            End Get
            Set
                Me("ファッション１") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ラジオボタン１１() As Boolean
            Get
                Return CType(Me("ラジオボタン１１"),Boolean)
            End Get
            Set
                Me("ラジオボタン１１") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property テキスト内容記憶() As String
            Get
                Return CType(Me("テキスト内容記憶"),String)
            End Get
            Set
                Me("テキスト内容記憶") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ペタ除外者リスト() As String
            Get
                Return CType(Me("ペタ除外者リスト"),String)
            End Get
            Set
                Me("ペタ除外者リスト") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ListBox1")>  _
        Public Property 前回のリストの記憶() As String
            Get
                Return CType(Me("前回のリストの記憶"),String)
            End Get
            Set
                Me("前回のリストの記憶") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("そのほかジャンル１０００１２００００ブログに足あとペタToolStripMenuItem")>  _
        Public Property a() As String
            Get
                Return CType(Me("a"),String)
            End Get
            Set
                Me("a") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("そのほかジャンル２０００１３００００ブログに足あとペタToolStripMenuItem")>  _
        Public Property b() As String
            Get
                Return CType(Me("b"),String)
            End Get
            Set
                Me("b") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property なう制限解除() As Boolean
            Get
                Return CType(Me("なう制限解除"),Boolean)
            End Get
            Set
                Me("なう制限解除") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property グルっぽ制限解除() As Boolean
            Get
                Return CType(Me("グルっぽ制限解除"),Boolean)
            End Get
            Set
                Me("グルっぽ制限解除") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ListBox1")>  _
        Public Property アメブロＩＤＬｉｓｔｂｏｘ() As String
            Get
                Return CType(Me("アメブロＩＤＬｉｓｔｂｏｘ"),String)
            End Get
            Set
                Me("アメブロＩＤＬｉｓｔｂｏｘ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property サーバー認証パスワード() As String
            Get
                Return CType(Me("サーバー認証パスワード"),String)
            End Get
            Set
                Me("サーバー認証パスワード") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ライセンス１() As String
            Get
                Return CType(Me("ライセンス１"),String)
            End Get
            Set
                Me("ライセンス１") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property ライセンス２() As String
            Get
                Return CType(Me("ライセンス２"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ライセンス３() As String
            Get
                Return CType(Me("ライセンス３"),String)
            End Get
            Set
                Me("ライセンス３") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ライセンス５() As String
            Get
                Return CType(Me("ライセンス５"),String)
            End Get
            Set
                Me("ライセンス５") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ライセンス7() As String
            Get
                Return CType(Me("ライセンス7"),String)
            End Get
            Set
                Me("ライセンス7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ライセンス8() As String
            Get
                Return CType(Me("ライセンス8"),String)
            End Get
            Set
                Me("ライセンス8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ライセンス10() As String
            Get
                Return CType(Me("ライセンス10"),String)
            End Get
            Set
                Me("ライセンス10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ライセンス11() As String
            Get
                Return CType(Me("ライセンス11"),String)
            End Get
            Set
                Me("ライセンス11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ランセンス12() As String
            Get
                Return CType(Me("ランセンス12"),String)
            End Get
            Set
                Me("ランセンス12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ライセンス13() As String
            Get
                Return CType(Me("ライセンス13"),String)
            End Get
            Set
                Me("ライセンス13") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.WindowsApplication2010_4_13.My.MySettings
            Get
                Return Global.WindowsApplication2010_4_13.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
