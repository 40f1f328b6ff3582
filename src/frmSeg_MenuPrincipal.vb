Option Strict Off
Option Explicit On
Imports System.Management
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSeg_MenuPrincipal
	Inherits System.Windows.Forms.Form
#Region "DECLARACION DE VARIABLES"
    ''' <summary>
    ''' Container field of the Windows Forms designer pattern. Like every reference field in this
    ''' class, it starts as Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control visible to all code in the assembly. WithEvents lets methods
    ''' attach to it with Handles clauses, and assigning a new control to one of these fields moves
    ''' those handlers to the new instance automatically.
    ''' </summary>
    Friend WithEvents PicLogoF As System.Windows.Forms.PictureBox
    Friend WithEvents PicLogoX As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread through the message loop. Tick
    ''' handlers can therefore touch the form's controls directly, but a long-running handler blocks
    ''' the form until it returns.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Buttons and check boxes with matching suffixes, such as btnANV and chkANV, are separate
    ''' fields. Renaming one does not rename the other, and a Handles clause that names a renamed
    ''' field stops compiling.
    ''' </summary>
    Friend WithEvents btnANV As System.Windows.Forms.Button
    Friend WithEvents btnVIP As System.Windows.Forms.Button
    Friend WithEvents btnFAC As System.Windows.Forms.Button
    Friend WithEvents btnRFC As System.Windows.Forms.Button
    Friend WithEvents btnCSD As System.Windows.Forms.Button
    Friend WithEvents btnIDE As System.Windows.Forms.Button
    Friend WithEvents chkANV As System.Windows.Forms.CheckBox
    Friend WithEvents chkFAC As System.Windows.Forms.CheckBox
    Friend WithEvents chkRFC As System.Windows.Forms.CheckBox
    Friend WithEvents chkCSD As System.Windows.Forms.CheckBox
    Friend WithEvents chkIDE As System.Windows.Forms.CheckBox
    Friend WithEvents btnPRU As System.Windows.Forms.Button
    Friend WithEvents btnCOM As System.Windows.Forms.Button
    Friend WithEvents btnORD As System.Windows.Forms.Button
    Friend WithEvents btnPDP As System.Windows.Forms.Button
    Friend WithEvents btnPRE As System.Windows.Forms.Button
    Friend WithEvents btnSEG As System.Windows.Forms.Button
    Friend WithEvents chkSEG As System.Windows.Forms.CheckBox
    Friend WithEvents chkCOM As System.Windows.Forms.CheckBox
    Friend WithEvents chkORD As System.Windows.Forms.CheckBox
    Friend WithEvents chkPDP As System.Windows.Forms.CheckBox
    Friend WithEvents chkPRE As System.Windows.Forms.CheckBox
    Friend WithEvents chkPRU As System.Windows.Forms.CheckBox
    Friend WithEvents btnCNT As System.Windows.Forms.Button
    Friend WithEvents btnCXC As System.Windows.Forms.Button
    Friend WithEvents btnCXP As System.Windows.Forms.Button
    Friend WithEvents btnCBA As System.Windows.Forms.Button
    Friend WithEvents btnNOM As System.Windows.Forms.Button
    Friend WithEvents btnACT As System.Windows.Forms.Button
    Friend WithEvents btnAFI As System.Windows.Forms.Button
    Friend WithEvents chkAFI As System.Windows.Forms.CheckBox
    Friend WithEvents chkACT As System.Windows.Forms.CheckBox
    Friend WithEvents chkCXC As System.Windows.Forms.CheckBox
    Friend WithEvents chkCXP As System.Windows.Forms.CheckBox
    Friend WithEvents chkCBA As System.Windows.Forms.CheckBox
    Friend WithEvents chkNOM As System.Windows.Forms.CheckBox
    Friend WithEvents chkCNT As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatusActivo As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ErrorProvider marks a control with an icon and message when SetError is called for it. The
    ''' mark stays on that control until SetError is called for it again.
    ''' </summary>
    Friend WithEvents ErrorProv As System.Windows.Forms.ErrorProvider
    Friend WithEvents imlToolBar As System.Windows.Forms.ImageList
    ''' <summary>
    ''' A single ToolTip component serves any number of controls; each control's text is registered
    ''' through SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Only these three text fields use the ControlTextBoxString.clase_TextBoxString type.
    ''' txtObservaciones and txtClaveUsuario below are plain TextBox controls, so any behaviour of
    ''' that type does not reach them.
    ''' </summary>
    Friend WithEvents txtNombreUsuario As ControlTextBoxString.clase_TextBoxString
    Friend WithEvents txtNombreCorto As ControlTextBoxString.clase_TextBoxString
    Friend WithEvents txtPassword As ControlTextBoxString.clase_TextBoxString
    Friend WithEvents txtObservaciones As System.Windows.Forms.TextBox
    Friend WithEvents txtClaveUsuario As System.Windows.Forms.TextBox
    Friend WithEvents chkCNR As System.Windows.Forms.CheckBox
    Friend WithEvents btnCNR As System.Windows.Forms.Button
    ''' <summary>
    ''' ContextMenu and MenuItem are the older Windows Forms menu classes, not ContextMenuStrip. The
    ''' Click of mnuConsultarUsuarios reaches handlers through its WithEvents field.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuConsultarUsuarios As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCER As System.Windows.Forms.Button
    Friend WithEvents chkVIP As System.Windows.Forms.CheckBox
    Friend WithEvents chkCER As System.Windows.Forms.CheckBox
    Friend WithEvents btnBak As System.Windows.Forms.Button
    Friend WithEvents chkPOS As System.Windows.Forms.CheckBox
    Friend WithEvents chkANR As System.Windows.Forms.CheckBox
    Friend WithEvents chkIAR As System.Windows.Forms.CheckBox
    Friend WithEvents btnPOS As System.Windows.Forms.Button
    Friend WithEvents btnIAR As System.Windows.Forms.Button
    Friend WithEvents btnANR As System.Windows.Forms.Button
    Friend WithEvents btnINV As System.Windows.Forms.Button
    Friend WithEvents chkINV As System.Windows.Forms.CheckBox
    Friend WithEvents btnEyS As System.Windows.Forms.Button
    Friend WithEvents chkEyS As System.Windows.Forms.CheckBox
    Friend WithEvents btnBRA As System.Windows.Forms.Button
    Friend WithEvents chkBRA As System.Windows.Forms.CheckBox
    Friend WithEvents chkAUD As System.Windows.Forms.CheckBox
    Friend WithEvents btnAUD As System.Windows.Forms.Button
    Friend WithEvents btnAvt As System.Windows.Forms.Button
    Friend WithEvents chkAvt As System.Windows.Forms.CheckBox
    Friend WithEvents chkBak As System.Windows.Forms.CheckBox
    Friend WithEvents btnCHP As System.Windows.Forms.Button
    Friend WithEvents chkCHP As System.Windows.Forms.CheckBox
    Friend WithEvents btnPOL As System.Windows.Forms.Button
    Friend WithEvents chkPOL As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnDot As System.Windows.Forms.Button
    Friend WithEvents chkDot As System.Windows.Forms.CheckBox
    Friend WithEvents btnActSft As System.Windows.Forms.Button
    Friend WithEvents chkBkz As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' txtZon1 to txtZon8 and txtOfi1 to txtOfi5 are individual fields, not an array. Code that
    ''' treats them as a series has to name each field or look the controls up by name.
    ''' </summary>
    Friend WithEvents txtZon2 As System.Windows.Forms.TextBox
    Friend WithEvents txtZon1 As System.Windows.Forms.TextBox
    Friend WithEvents chkZon As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnTel As System.Windows.Forms.Button
    Friend WithEvents chkTel As System.Windows.Forms.CheckBox
    Friend WithEvents chk36 As System.Windows.Forms.CheckBox
    Friend WithEvents chk35 As System.Windows.Forms.CheckBox
    Friend WithEvents btn35 As System.Windows.Forms.Button
    Friend WithEvents btn36 As System.Windows.Forms.Button
    Friend WithEvents chkMisReg As System.Windows.Forms.CheckBox
    Friend WithEvents chkSol As System.Windows.Forms.CheckBox
    Friend WithEvents btnSol As System.Windows.Forms.Button
    Friend WithEvents chkLic As System.Windows.Forms.CheckBox
    Friend WithEvents btnLic As System.Windows.Forms.Button
    Friend WithEvents chkVen As System.Windows.Forms.CheckBox
    Friend WithEvents btnVen As System.Windows.Forms.Button
    Friend WithEvents txtZon8 As System.Windows.Forms.TextBox
    Friend WithEvents txtZon7 As System.Windows.Forms.TextBox
    Friend WithEvents txtZon6 As System.Windows.Forms.TextBox
    Friend WithEvents txtZon5 As System.Windows.Forms.TextBox
    Friend WithEvents txtZon4 As System.Windows.Forms.TextBox
    Friend WithEvents txtZon3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkOfi As System.Windows.Forms.CheckBox
    Friend WithEvents txtOfi5 As System.Windows.Forms.TextBox
    Friend WithEvents txtOfi4 As System.Windows.Forms.TextBox
    Friend WithEvents txtOfi3 As System.Windows.Forms.TextBox
    Friend WithEvents txtOfi2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOfi1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents fraZonOfi As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPdv As System.Windows.Forms.Button
    Friend WithEvents chkPdv As System.Windows.Forms.CheckBox
    Friend WithEvents btnRec As System.Windows.Forms.Button
    Friend WithEvents chkRec As System.Windows.Forms.CheckBox
    Friend WithEvents btnCrt As System.Windows.Forms.Button
    Friend WithEvents chkCrt As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each ToolStripButton raises its own Click event. The ToolStripSeparator fields carry no
    ''' events and only divide the strip.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NuevoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BorrarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ConsultarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AñoOperacionToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SeguridadConsultarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SeguridadBorrarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ManualToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AcercaDeToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SeguridadReporteToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NombreToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Each ToolStripStatusLabel is independent; its text changes only when a method assigns its
    ''' Text property.
    ''' </summary>
    Friend WithEvents TssLicSie As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TssEmp As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TssUsu As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TssNom As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TssVer As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TssRed As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TssIns As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TssLicPc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnBkz As System.Windows.Forms.Button

#Region "Declaracion de formularios del sistema"

	''' <summary>
	''' A Dim at class level is Private, and these form fields start as Nothing. Each form must be
	''' created with New before Show or ShowDialog, and a form held here after being disposed throws
	''' ObjectDisposedException if shown again.
	''' </summary>
	Dim frmAcceso As frmSeg_Acceso
	Dim frmAnoOperacion As frmSeg_AnoOperacion
	Dim frmBorrarSeguridad As frmSeg_BorrarSeguridad
	Dim frmConsultarSeguridad As frmSeg_ConsultarSeguridad
	Dim frmConsultarUsuarios As frmSeg_ConsultarUsuarios
	Dim frmMsgConecSql As frmSeg_MsgConecSql

	''' <summary>
	''' A Process object holds an operating-system handle for the process it represents until it is
	''' disposed. Because it is a field, it outlives the method that starts the process.
	''' </summary>
	Private proProc As System.Diagnostics.Process
    Private claExhibeLogo As claseExhibeLogo

	''' <summary>
	''' String fields start as Nothing. VB's = comparison and Len treat Nothing like a zero-length
	''' string, but calling a member such as Trim or Length on it throws NullReferenceException.
	''' </summary>
	Private windir As String
#End Region

#Region "Declaracion de conexiones y classes"
	''' <summary>
	''' Four separate SqlConnection fields. With SqlClient, a connection without Multiple Active
	''' Result Sets allows only one open SqlDataReader at a time, so a reader on one of these
	''' connections must be closed before another command runs on that same connection.
	''' </summary>
	Dim cnnBDSEG As System.Data.SqlClient.SqlConnection
	Dim cnnBDSegTab As System.Data.SqlClient.SqlConnection
	Dim cnnBDSegOpc As System.Data.SqlClient.SqlConnection
	Dim cnnBDAut As SqlClient.SqlConnection


	''' <summary>
	''' SqlDataAdapter.Fill opens a closed connection and closes it again when done. An already-open
	''' connection is left open.
	''' </summary>
	Private dapUsuarios As SqlClient.SqlDataAdapter
	Private dasUsuarios As DataSet
	Private strUsuarios As String
	Dim cmdUsuarios As SqlClient.SqlCommand
	''' <summary>
	''' While a reader in one of these fields is open, its connection stays busy until Close is
	''' called on the reader. A field reader is not closed automatically when the method that opened
	''' it returns.
	''' </summary>
	Dim darUsuarios As SqlClient.SqlDataReader
	Dim strUsuarioSistema As String

	Private strVectorAnos As String



	Dim dapOpciones As SqlClient.SqlDataAdapter
	Dim dasOpciones As DataSet
	Dim cmdOpciones As SqlClient.SqlCommand
	Dim darOpciones As SqlClient.SqlDataReader
    Dim strOpciones As String

    Dim strSistemaSel As String
    Dim strNombre As String

	Dim dapAnos As SqlClient.SqlDataAdapter
	Dim dasAnos As DataSet
	Dim cmdAnos As SqlClient.SqlCommand
    Dim strAnos As String

    Dim darAnos As SqlClient.SqlDataReader


	''' <summary>
	''' The adapter, DataSet, command, string and reader fields in each group keep their objects and
	''' last values between calls, because they belong to the form rather than to a method.
	''' </summary>
	Dim dapTab As SqlClient.SqlDataAdapter
	Dim dasTab As DataSet
	Dim cmdTab As SqlClient.SqlCommand
	Dim strTab As String
	Dim darTab As SqlClient.SqlDataReader


	Dim dapLic As SqlClient.SqlDataAdapter
	Dim cmdLic As SqlClient.SqlCommand
	Dim darLic As SqlClient.SqlDataReader
	Dim strLic As String

	Dim dapVersion As SqlClient.SqlDataAdapter
    Dim dasVersion As DataSet
    Dim cmdVersion As SqlClient.SqlCommand
    Dim darVersion As SqlClient.SqlDataReader

	Dim strVersion As String

	Dim strVector As String
	Dim strVectorZero As String

	Dim strClave As String

	Dim dapSeg As SqlClient.SqlDataAdapter
	Dim darSeg As SqlClient.SqlDataReader
	Dim cmdSeg As SqlClient.SqlCommand
	''' <summary>
	''' cmdSeg and cmdDatos are distinct command objects. The connection, text and parameters of
	''' each persist between uses until reassigned.
	''' </summary>
	Dim cmdDatos As SqlClient.SqlCommand
	Dim strDatos As String
	Dim strPrm As String
	''' <summary>
	''' Integer fields start at 0 and keep their last value between calls. A method that reads
	''' intIr, intJr or intI before setting it sees whatever the previous method left.
	''' </summary>
	Dim intIr As Integer
	Dim intJr As Integer
    Dim intSegundos As Integer

    Dim strRota As String
    Dim intI As Integer
    Dim intMensaje As Integer

    Dim strClaveAnos As String
    Dim strClaveLicencia As String

    Dim strAutorizaciones As String
    Dim strAutorizacionesUsuario As String
    Dim strTemporal As String

#End Region

#Region "Declaracion del resto de avariables"

    ''' <summary>
    ''' Declared without an As clause, Respuesta is Object. Under Option Strict Off, member calls
    ''' and conversions on it are late-bound and checked only at run time.
    ''' </summary>
    Dim Respuesta

	''' <summary>
	''' Boolean fields start as False and, being shared by every method of the form, hold whatever
	''' value the last method assigned.
	''' </summary>
	Dim bolError As Boolean

	Dim bolExisteUsuario As Boolean
	Dim bolExisteRegistro As Boolean
	Dim bolAutorizaLicencia As Boolean
	Dim bolErrLicPc As Boolean

	Dim ExisteCarpeta As Boolean

	Dim strStatus As String
	Dim strDoc As String
    Dim strDocumento As String

    ''' <summary>
    ''' An array declared with empty parentheses is Nothing. Indexing it or calling UBound on it
    ''' before ReDim or assignment throws.
    ''' </summary>
    Dim MsgErr() As String

    Dim strClaveSupervisor As String
    Dim strNombreSupervisor As String
    Dim strManual As String
    Dim strLicencia As String
    Dim strEmpresa As String

    Private proLoc As System.Diagnostics.Process
    Private strPathFs As String
    Private strDirSie As String
    Private strPF As String
    Private strPathWget As String
    Private str1 As String
    Private str2 As String

    ''' <summary>
    ''' ctrlSis, ctrlOpc and strOpc follow the same rule as MsgErr: they have no elements until they
    ''' are sized or assigned.
    ''' </summary>
    Dim ctrlSis() As CheckBox
    Dim ctrlOpc() As Button
    Dim strOpc() As String

    ''' <summary>
    ''' intMaxSistemas starts at 0, so a loop bounded by it runs no iterations until it is assigned.
    ''' </summary>
    Dim intMaxSistemas As Integer
    Dim intJ As Integer
    Dim intSta As Integer
    Dim intVer As Integer

    Dim bolAccesoAutorizado As Boolean
    Dim strSis As String

    Dim strAutorizacionesSS As String
    Dim bolExisteLicPc As Boolean
    Dim bolLoad As Boolean

    Dim strSistema As String
    Dim strArchivo As String
    Dim strMensaje As String
    Dim strArch As String
    Dim strTem As String
    Dim strCve As String
    Dim strAct As String
    Dim strZon As String
    Dim strMisReg As String
    Dim strOfi As String
    Dim strFue As String
    Dim strDes As String
    Dim strPathDocs As String
    Dim strPathSierraTxt As String
    Dim strVerSO As String

    ''' <summary>
    ''' bLoad is typed String. Under Option Strict Off, assigning a Boolean to it stores the text
    ''' "True" or "False", and comparing it with a Boolean converts implicitly.
    ''' </summary>
    Dim bLoad As String
    Dim strPath As String
    Dim strSft As String
    Dim strCnx As String
    Dim strKey As String
    Dim strVerSft As String



    Dim strManualSis As String
    Dim strDirUti As String

    Dim claManUsu As claseManualUsuario


    Dim strNomSvr As String
    Dim strLinea As String
    Dim strPathSsDat As String
    ''' <summary>
    ''' StreamReader and StreamWriter keep their file open until Close or Dispose. As fields they
    ''' stay open across method boundaries, and a writer's buffered text reaches the file only when
    ''' flushed or closed.
    ''' </summary>
    Dim objStreamReader As System.IO.StreamReader
    ''' <summary>
    ''' objDesencriptado and objEncriptado have no As clause, so they are Object and every call on
    ''' them is late-bound.
    ''' </summary>
    Dim objDesencriptado
    Dim objStreamWriter As System.IO.StreamWriter
    Dim objEncriptado

    Dim strSvrSqlCnx As String
    Dim strCnnBDAut As String

#End Region
#End Region

    ''' <summary>
    ''' In VB.NET a single As clause after several names applies to all of them. strSist, strTip,
    ''' strNomSist and strNomTip are therefore all String arrays, each Nothing until sized.
    ''' </summary>
    Dim strSist(), strTip(), strNomSist(), strNomTip() As String
    ''' <summary>
    ''' intMin starts at 0 like the other Integer fields.
    ''' </summary>
    Dim intMin As Integer
    Dim strSisX As String
    ''' <summary>
    ''' VB identifiers are case-insensitive, so any reference spelled bolExisteUso or BOLEXISTEUSO
    ''' names this same field.
    ''' </summary>
    Dim bolexisteUso As Boolean
End Class
