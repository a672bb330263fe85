' Declares the main window's controls and the state shared with the rest of the program, as one
' part of a DevExpress XtraForm. Toolbar buttons, menu items and a timer are declared WithEvents
' so that handlers written elsewhere in the class can attach to them through Handles clauses.
' Three functions are imported from Trial.dll to read licence settings, show registration and
' query properties. Licence fields and a set of database objects are Public, so any code holding
' the form can read or replace them.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Text
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Principale
    Inherits DevExpress.XtraEditors.XtraForm

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives code in the same assembly access to these controls. WithEvents re-binds any
    ''' Handles-based handlers whenever a field is reassigned, such as when the designer code
    ''' creates the control.
    ''' </summary>
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClientsBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents CommandeVenteBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ProformaVenteBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents LivraisonVenteBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents FatureVenteBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrdreReparationsBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatistiquesBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ArticlesBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents FamillesBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CompteBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents AchatsBar_btn As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' MainOeuvreBar_btn and MainOeuvre_Bar_btn are two distinct fields. Changing, renaming or
    ''' removing one leaves the other and its handlers as they are.
    ''' </summary>
    Friend WithEvents MainOeuvreBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents TiersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VentesBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents AvoirAchatBar_btn As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' ButtonItem4 is a DotNetBar item, unlike the surrounding WinForms ToolStrip items. It must
    ''' sit in a DotNetBar container, not in a ToolStrip.
    ''' </summary>
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RetourAchatBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainOeuvre_Bar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents RetourClientBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents AvoirVenteBar_btn As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' OrdreReparationBar_btn is a separate control from OrdreReparationsBar_btn. Wiring or
    ''' enabling logic for one does not reach the other.
    ''' </summary>
    Friend WithEvents OrdreReparationBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ArticleBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RecettesDepencesBar_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ActivationATCAUTO_btn As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Timer1 raises Tick only while Enabled is True. Its handler runs on the UI thread, so it can
    ''' touch the form's controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AddClient_ToolBar As System.Windows.Forms.ToolStripButton
    Friend WithEvents AddFournisseur_Toolbar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListeUnite_Toolbar As System.Windows.Forms.ToolStripButton
    Friend WithEvents AddUnite_Toobar As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The Production menu items are declared WithEvents, so each one's Click can be handled by
    ''' name through Handles.
    ''' </summary>
    Friend WithEvents ProductionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauBonDeConsommationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauBonDeProductionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListeDesConsommationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListeDesProductionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpressionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacturationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EtatDeFacturationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RéceptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouvelleRéceptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypeDeChargesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChargesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SessionsDeCaisseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirComptoirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaissesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouvellePOSSessionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CréerUneSauvegardeDeLaBDDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Register DLLs
    Private Declare Function InitTrial Lib "Trial.dll" Alias "ReadSettingsStr" (ByVal aKeyCode As String, ByVal aHWnd As IntPtr) As UInteger
    ''' <summary>
    ''' A Declare with no Ansi, Unicode or Auto modifier marshals strings as Ansi. So both this call
    ''' and InitTrial pass the key code as an 8-bit string, along with a window handle, and return a
    ''' UInteger status.
    ''' </summary>
    Private Declare Function DisplayRegistration Lib "Trial.dll" Alias "DisplayRegistrationStr" (ByVal aKeyCode As String, ByVal aHWnd As IntPtr) As UInteger
    ''' <summary>
    ''' This call is declared Unicode, so its strings marshal as UTF-16. The caller allocates the
    ''' StringBuilder, and its capacity should match aResultLen. That length is passed ByRef, so the
    ''' call can write a new value back into the caller's variable.
    ''' </summary>
    Private Declare Unicode Function GetPropertyValue Lib "Trial.dll" (ByVal aPropName As String, ByVal aResult As StringBuilder, ByRef aResultLen As UInteger) As UInteger

    'ENCRYPTION VARIABLES
    Public txtPassPhrase As String = "MIMENIA-licence"
    ''' <summary>
    ''' These licence fields are Public and can be changed from anywhere that holds the form. The
    ''' booleans read False until rc2.btnApplicationStatus sets them; in that state the form counts
    ''' as neither in trial nor full version.
    ''' </summary>
    Public kstrRegSubKeyName As String = "MIMENIA"
    ''' <summary>
    ''' mintUsedTrialDays has no initializer, so it starts at 0. mintTrialPeriod defaults to 30 but
    ''' is Public and can be overwritten.
    ''' </summary>
    Public mintUsedTrialDays As Integer
    Public mintTrialPeriod As Integer = 30
    Public mblnInTrial As Boolean
    Public mblnFullVersion As Boolean

    'DATABASE CONNECTION VARIABLES
    Public ConnectionString
    ''' <summary>
    ''' ConnectionString has no As clause, so it is typed Object. The connection, command and table
    ''' are Public, and every piece of code that holds the form shares the same instances.
    ''' </summary>
    Public con As SqlConnection
    Public cmd As SqlCommand
    Public table As DataTable

    ''' <summary>
    ''' registered is Private and starts as False. Only code inside this class can change it.
    ''' </summary>
    Private registered As Boolean

End Class
