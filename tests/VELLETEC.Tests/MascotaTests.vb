' Drives the pet screens the way a user would: each test opens frmMascotaSeleccionar or
' frmMascota, fills its fields and checks the result both on screen and in the Mascota tables.
' Each instance carries its own Nombre, and Dispose closes the open forms and deletes the pet
' saved under that name, so a failed test leaves nothing behind.
Imports System.Data.SqlClient

''' <summary>Mascotas: la lista y la ficha de la mascota, con un nombre propio que se borra al final.</summary>
Public Class MascotaTests
    Implements IDisposable

    ''' <summary>
    ''' A name for each instance, e.g. ticks ending in 123456789 give "PRUEBA 123456789"; the
    ''' searches and the cleanup all match on it.
    ''' </summary>
    ReadOnly Nombre As String = "PRUEBA " & (Now.Ticks Mod 1000000000).ToString

    Public Sub New()
        Preparar()
        IniciarSesion()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        Ejecutar("Delete From Mascota Where IDEntidad=1 And Nombre=@N", New SqlParameter("@N", Nombre))
    End Sub

    <Fact>
    Public Sub MascotaNuevaConSuDuenoSeBuscaYSeElimina()
        ' This handler runs on the frmMascota that Editar(True) opens and creates the pet for
        ' client 2, with the observation that is checked after the later edit.
        Dialogos.Add("frmMascota", Sub(f)
                                       Dim frmM = DirectCast(f, frmMascota)
                                       frmM.txtNombre.EditValue = Nombre
                                       frmM.cbxCliente.EditValue = 2
                                       frmM.cbxRaza.EditValue = 1
                                       frmM.txtObservacion.EditValue = "ALERGICO"
                                       frmM.btnAceptar.PerformClick()
                                   End Sub)
        Dim frm As New frmMascotaSeleccionar
        frm.Show()
        frm.Editar(True)
        frm.txtBusqueda.EditValue = Nombre
        frm.Busqueda()
        Assert.Equal("JUAN PEREZ", frm.dgv.GetRowCellValue(0, "RazonSocial"))
        Assert.NotEqual(0, CInt(frm.dgv.GetRowCellValue(0, "ID")))
        ' Editada sin tocar la observacion, la conserva.
        Dialogos("frmMascota") = Sub(f) DirectCast(f, frmMascota).btnAceptar.PerformClick()
        frm.Editar()
        Assert.Equal("ALERGICO", Valor("Select Observacion From Mascota Where IDEntidad=1 And Nombre=@N", New SqlParameter("@N", Nombre)))
        ' Yes is preset ahead of Eliminar; the count of zero below shows the delete went through.
        Respuesta = DialogResult.Yes
        frm.Eliminar()
        Assert.Equal(0, Valor("Select Count(*) From VMascota Where IDEntidad=1 And Nombre=@N", New SqlParameter("@N", Nombre)))
    End Sub

    <Fact>
    Public Sub MascotaSinDuenoNoSeGuarda()
        Dim frm As New frmMascota With {.Nuevo = True}
        frm.Show()
        frm.txtNombre.EditValue = Nombre
        frm.Procesar(CSistema.NUMOperacionesABM.INS)
        Assert.Equal({"Atencion: Seleccione un cliente para continuar!"}, Mensajes)
        Assert.False(frm.Editado)
    End Sub

    <Fact>
    Public Sub AceptarConLaListaVaciaNoEligeNinguna()
        Dim frm As New frmMascotaSeleccionar
        frm.Show()
        ' Nothing is saved under this name in this test, so the search lists no rows and Aceptar
        ' has no row to return.
        frm.txtBusqueda.EditValue = Nombre
        frm.Busqueda()
        Pulsar(frm.WindowsUIButtonPanel1, "Aceptar")
        Assert.False(frm.Procesado)
        Assert.Empty(Mensajes)
    End Sub

End Class
