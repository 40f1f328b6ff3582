Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSeg_OpcionesInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as Nothing, so the form has a container for components only once code assigns one
    ''' here.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend fields like this one can be reached from any code in the same assembly, and
    ''' WithEvents means any Handles clause naming the field is rewired automatically whenever a new
    ''' control is assigned to it.
    ''' </summary>
    Friend WithEvents lblVectorOpciones As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    ''' <summary>
    ''' One ToolTip component can serve many controls, each given its own text through SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' The option checkboxes are declared out of numeric order; that order has no effect on event
    ''' binding, which follows the field names named in Handles clauses.
    ''' </summary>
    Friend WithEvents chk08 As System.Windows.Forms.CheckBox
    Friend WithEvents chk07 As System.Windows.Forms.CheckBox
    Friend WithEvents chk06 As System.Windows.Forms.CheckBox
    Friend WithEvents chk05 As System.Windows.Forms.CheckBox
    Friend WithEvents chk02 As System.Windows.Forms.CheckBox
    Friend WithEvents chk03 As System.Windows.Forms.CheckBox
    Friend WithEvents chk04 As System.Windows.Forms.CheckBox
    Friend WithEvents chk01 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk09 As System.Windows.Forms.CheckBox
    Friend WithEvents chk13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk15 As System.Windows.Forms.CheckBox
    Friend WithEvents chk14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk19 As System.Windows.Forms.CheckBox
    Friend WithEvents chk18 As System.Windows.Forms.CheckBox
    Friend WithEvents chk17 As System.Windows.Forms.CheckBox
    Friend WithEvents chk16 As System.Windows.Forms.CheckBox
    Friend WithEvents chk20 As System.Windows.Forms.CheckBox
    Friend WithEvents chk21 As System.Windows.Forms.CheckBox
    Friend WithEvents chk25 As System.Windows.Forms.CheckBox
    Friend WithEvents chk24 As System.Windows.Forms.CheckBox
    Friend WithEvents chk23 As System.Windows.Forms.CheckBox
    Friend WithEvents chk22 As System.Windows.Forms.CheckBox
    Friend WithEvents chk29 As System.Windows.Forms.CheckBox
    Friend WithEvents chk28 As System.Windows.Forms.CheckBox
    Friend WithEvents chk27 As System.Windows.Forms.CheckBox
    Friend WithEvents chk26 As System.Windows.Forms.CheckBox
    Friend WithEvents chk30 As System.Windows.Forms.CheckBox
    Friend WithEvents chk31 As System.Windows.Forms.CheckBox
    Friend WithEvents chk33 As System.Windows.Forms.CheckBox
    Friend WithEvents chk32 As System.Windows.Forms.CheckBox
    Friend WithEvents chk36 As System.Windows.Forms.CheckBox
    Friend WithEvents chk35 As System.Windows.Forms.CheckBox
    Friend WithEvents chk34 As System.Windows.Forms.CheckBox
    Friend WithEvents chk38 As System.Windows.Forms.CheckBox
    Friend WithEvents chk37 As System.Windows.Forms.CheckBox
    Friend WithEvents chk41 As System.Windows.Forms.CheckBox
    Friend WithEvents chk40 As System.Windows.Forms.CheckBox
    Friend WithEvents chk39 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ImageList images are looked up by index or key, so reordering the list changes which image
    ''' an index refers to.
    ''' </summary>
    Friend WithEvents imlToolBar As System.Windows.Forms.ImageList
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chk59 As System.Windows.Forms.CheckBox
    Friend WithEvents chk58 As System.Windows.Forms.CheckBox
    Friend WithEvents chk62 As System.Windows.Forms.CheckBox
    Friend WithEvents chk46 As System.Windows.Forms.CheckBox
    Friend WithEvents chk57 As System.Windows.Forms.CheckBox
    Friend WithEvents chk45 As System.Windows.Forms.CheckBox
    Friend WithEvents chk44 As System.Windows.Forms.CheckBox
    Friend WithEvents chk43 As System.Windows.Forms.CheckBox
    Friend WithEvents chk63 As System.Windows.Forms.CheckBox
    Friend WithEvents chk64 As System.Windows.Forms.CheckBox
    Friend WithEvents chk65 As System.Windows.Forms.CheckBox
    Friend WithEvents chk66 As System.Windows.Forms.CheckBox
    Friend WithEvents chk67 As System.Windows.Forms.CheckBox
    Friend WithEvents chk70 As System.Windows.Forms.CheckBox
    Friend WithEvents chk71 As System.Windows.Forms.CheckBox
    Friend WithEvents chk68 As System.Windows.Forms.CheckBox
    Friend WithEvents chk72 As System.Windows.Forms.CheckBox
    Friend WithEvents chk73 As System.Windows.Forms.CheckBox
    Friend WithEvents chk74 As System.Windows.Forms.CheckBox
    Friend WithEvents chk69 As System.Windows.Forms.CheckBox
    Friend WithEvents chk75 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chk76 As System.Windows.Forms.CheckBox
    Friend WithEvents chk61 As System.Windows.Forms.CheckBox
    Friend WithEvents chk60 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chk77 As System.Windows.Forms.CheckBox
    Friend WithEvents chk50 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chk47 As System.Windows.Forms.CheckBox
    Friend WithEvents chk48 As System.Windows.Forms.CheckBox
    Friend WithEvents chk49 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chk51 As System.Windows.Forms.CheckBox
    Friend WithEvents chk52 As System.Windows.Forms.CheckBox
    Friend WithEvents chk53 As System.Windows.Forms.CheckBox
    Friend WithEvents chk54 As System.Windows.Forms.CheckBox
    Friend WithEvents chk55 As System.Windows.Forms.CheckBox
    Friend WithEvents chk56 As System.Windows.Forms.CheckBox
    Friend WithEvents chk78 As System.Windows.Forms.CheckBox
    Friend WithEvents chk79 As System.Windows.Forms.CheckBox
    Friend WithEvents chk80 As System.Windows.Forms.CheckBox
    Friend WithEvents chk81 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents chk82 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared without New, so this field stays Nothing until assigned; calling a member on it
    ''' before then throws NullReferenceException.
    ''' </summary>
    Dim claExhibeLogo As claseExhibeLogo
    ''' <summary>
    ''' Dim at class level declares Private fields; both flags read False until code sets them, and
    ''' they keep their value between calls on the same form instance.
    ''' </summary>
    Dim bolExisteRegistro, bolError As Boolean
    ''' <summary>
    ''' Typed Object, so it can hold a value of any type, boxed if it is a value type; it starts as
    ''' Nothing.
    ''' </summary>
    Dim Respuesta As Object
    ''' <summary>
    ''' All four integers start at 0 and, being fields rather than locals, keep their last value
    ''' between method calls, so a counter reused by several methods carries over whatever the
    ''' previous method left in it.
    ''' </summary>
    Dim intI, intAno, intSistema, intMensaje As Integer
    ''' <summary>
    ''' String fields start as Nothing rather than a zero-length string; the VB = operator and Len
    ''' treat Nothing like a zero-length string, but calling an instance member such as Length on it
    ''' throws NullReferenceException.
    ''' </summary>
    Dim strVectorAnos, strAnos, strTemporal, strSistema, strUsuarioSistema As String
    ''' <summary>
    ''' A single As clause applies to every name in the list, so all four names here are String.
    ''' </summary>
    Dim strVectorOpciones, strOpciones, strNombre, strDatos As String
    ''' <summary>
    ''' intMaxOpc is the last option of the first range, 1 to 86; the second runs from 101 to 200.
    ''' </summary>
    Dim intJ As Integer
    ''' <summary>
    ''' Stored as a field rather than a constant, so code can change it at run time. A loop from 1
    ''' To intMaxOpc visits 86 slots, and with 101 to 200 that makes 186 option slots out of
    ''' ctrlChk's 201 elements. Raising it past 100 would make the first range overlap the second.
    ''' </summary>
    Dim intMaxOpc As Integer = 86
    ''' <summary>
    ''' Slots 1 to 86 and 101 to 200 hold the checkbox of that option; slots 0 and 87 to 100 stay
    ''' Nothing.
    ''' </summary>
    Dim ctrlChk(200) As CheckBox
End Class
