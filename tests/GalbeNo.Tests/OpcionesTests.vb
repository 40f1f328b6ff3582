Imports GalbeNo

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens every options form on the shared option vector modOpciones, a 200-position string of 1 and
''' 0. Parallelization is disabled for the whole assembly because these and the other test classes
''' set the same module-level globals.
''' </summary>
Public Class OpcionesTests
    ' Un vector de opciones con las posiciones 1 y 3 autorizadas
    Const VECTOR As String = "101"

    <Theory>
    <InlineData(GetType(frmSeg_OpcionesAnf))>
    <InlineData(GetType(frmSeg_OpcionesIde))>
    <InlineData(GetType(frmSeg_OpcionesOrd))>
    <InlineData(GetType(frmSeg_OpcionesPDV))>
    <InlineData(GetType(frmSeg_OpcionesPOL))>
    <InlineData(GetType(frmSeg_OpcionesPdp))>
    <InlineData(GetType(frmSeg_OpcionesPre))>
    <InlineData(GetType(frmSeg_OpcionesPru))>
    <InlineData(GetType(frmSeg_OpcionesRFC))>
    <InlineData(GetType(frmSeg_OpcionesSol))>
    <InlineData(GetType(frmSeg_OpcionesTel))>
    <InlineData(GetType(frmSeg_OpcionesVEN))>
    <InlineData(GetType(frmSeg_OpcionesVip))>
    <InlineData(GetType(FRMSeg_OpcionesLIC))>
    Public Sub Opciones_muestra_guarda_y_autoriza_el_vector(tipo As Type)
        modClaveUsuario = "7"
        ' También como lo deja una columna de ancho fijo, con blancos al final
        For Each strLeido As String In {VECTOR, VECTOR & Space(197)}
            modOpciones = strLeido
            Using frm As Form = Activator.CreateInstance(tipo)
                frm.Show()
                Oprime(frm, "GuardarToolStripButton")
            End Using
            Assert.Equal(VECTOR & StrDup(197, "0"), modOpciones)
        Next
        ' This form loads the vector the loop saved, and only the first three positions are
        ' asserted after Autoriza.
        Using frm As Form = Activator.CreateInstance(tipo)
            frm.Show()
            Oprime(frm, "AutorizaToolStripButton")
            Oprime(frm, "GuardarToolStripButton")
        End Using
        Assert.StartsWith("111", modOpciones)
    End Sub

    <Fact>
    Public Sub OpcionesInv_carga_y_guarda_los_dos_rangos()
        modClaveUsuario = "7"
        ' Positions 1, 86, 102 and 200 are set in a 200-character string, while 101 is not.
        modOpciones = "1" & StrDup(84, "0") & "1" & StrDup(15, "0") & "1" & StrDup(97, "0") & "1"
        Using frm As New frmSeg_OpcionesInv
            frm.Show()
            Assert.True(frm.chk01.Checked)
            Assert.True(frm.chk86.Checked)
            Assert.True(frm.chk102.Checked)
            Assert.True(frm.chk200.Checked)
            Assert.False(frm.chk101.Checked)
            frm.chk200.Checked = False
            frm.AutorizaToolStripButton.PerformClick()
            frm.GuardarToolStripButton.PerformClick()
        End Using
        ' Expected result: positions 1–86 set after Autoriza, 87–101 still zero, 102 kept from the
        ' load, and 103–200 zero because 200 was unchecked.
        Assert.Equal(StrDup(86, "1") & StrDup(15, "0") & "1" & StrDup(98, "0"), modOpciones)
    End Sub
End Class
