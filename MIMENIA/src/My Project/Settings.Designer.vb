Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserName() As String
            Get
                Return CType(Me("UserName"), String)
            End Get
            Set
                Me("UserName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Vous n'êtes pas autorisé à effectuer cette opération.")> _
        Public Property NonAutorise() As String
            Get
                Return CType(Me("NonAutorise"), String)
            End Get
            Set
                Me("NonAutorise") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Opération réussie.")> _
        Public Property OperationReussie() As String
            Get
                Return CType(Me("OperationReussie"), String)
            End Get
            Set
                Me("OperationReussie") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Voulez-vous vraiment supprimer cet élément ?")> _
        Public Property QuestionSuppression() As String
            Get
                Return CType(Me("QuestionSuppression"), String)
            End Get
            Set
                Me("QuestionSuppression") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=SQLOLEDB;Data Source=127.0.0.1,1433;Initial Catalog=MIMENIA;Persist Security Info=True;User ID=sa;Password=sa;")> _
        Public Property MIMENIAConnectionString() As String
            Get
                Return CType(Me("MIMENIAConnectionString"), String)
            End Get
            Set
                Me("MIMENIAConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1,1433")> _
        Public Property Serveur() As String
            Get
                Return CType(Me("Serveur"), String)
            End Get
            Set
                Me("Serveur") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("MIMENIA")> _
        Public Property BDD() As String
            Get
                Return CType(Me("BDD"), String)
            End Get
            Set
                Me("BDD") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("SQLServer")> _
        Public Property typeConnection() As String
            Get
                Return CType(Me("typeConnection"), String)
            End Get
            Set
                Me("typeConnection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("forme01")> _
        Public Property formeReception() As String
            Get
                Return CType(Me("formeReception"), String)
            End Get
            Set
                Me("formeReception") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ListeClientsOuverte() As Boolean
            Get
                Return CType(Me("ListeClientsOuverte"), Boolean)
            End Get
            Set
                Me("ListeClientsOuverte") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ListeFournisseursOuverte() As Boolean
            Get
                Return CType(Me("ListeFournisseursOuverte"), Boolean)
            End Get
            Set
                Me("ListeFournisseursOuverte") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ListeOrOuverte() As Boolean
            Get
                Return CType(Me("ListeOrOuverte"), Boolean)
            End Get
            Set
                Me("ListeOrOuverte") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0.00")> _
        Public Property Qt_Stock_Decimal() As String
            Get
                Return CType(Me("Qt_Stock_Decimal"), String)
            End Get
            Set
                Me("Qt_Stock_Decimal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0.00")> _
        Public Property Prix_achat_moyen_Decimal() As String
            Get
                Return CType(Me("Prix_achat_moyen_Decimal"), String)
            End Get
            Set
                Me("Prix_achat_moyen_Decimal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property Barcode_sequence() As Int32
            Get
                Return CType(Me("Barcode_sequence"), Int32)
            End Get
            Set
                Me("Barcode_sequence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property zero_dinar() As Boolean
            Get
                Return CType(Me("zero_dinar"), Boolean)
            End Get
            Set
                Me("zero_dinar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property direct_print_bon_versement() As Boolean
            Get
                Return CType(Me("direct_print_bon_versement"), Boolean)
            End Get
            Set
                Me("direct_print_bon_versement") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.MIMENIA.My.MySettings
            Get
                Return Global.MIMENIA.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
