<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    <Fact>
    Public Sub ElProgramaAbreLaVentanaDemo()
        Using f As New demorecinto.Form1
            f.Show()
            Assert.Equal("Demo", f.Text)
            Assert.True(f.Visible)
            Assert.True(f.Button6.Visible AndAlso f.cmdGuardar.Visible AndAlso f.DataGridView2.Visible)
            Assert.Equal("Agregar", f.Button6.Text)
            Assert.Equal("Guardar", f.cmdGuardar.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AgregarListaCadaFolioConSuRecinto()
        Using f As New demorecinto.Form1
            f.Show()
            Agregar(f, "123456")
            Agregar(f, "456789")
            Dim tabla = CType(f.DataGridView2.DataSource, DataTable)
            Assert.Equal({"123456", "456789"}, tabla.AsEnumerable().Select(Function(r) CStr(r("NumFolio"))))
            Assert.Equal({"123", "456"}, tabla.AsEnumerable().Select(Function(r) CStr(r("Recinto"))))
        End Using
    End Sub

    <Fact>
    Public Sub AgregarDejaFueraUnFolioYaListadoOCorto()
        Using f As New demorecinto.Form1
            f.Show()
            Agregar(f, "123456")
            Agregar(f, "123456")
            Agregar(f, "12")
            Dim tabla = CType(f.DataGridView2.DataSource, DataTable)
            Assert.Equal(1, tabla.Rows.Count)
        End Using
    End Sub

    ' Escribe un folio con los mismos Circuitos, Trafico y Patente vacia, y da click en Agregar.
    Private Sub Agregar(f As demorecinto.Form1, numFolio As String)
        f.txtNumFolio.Text = numFolio
        f.txtCircuitos.Text = "2"
        f.txtTrafico.Text = "M"
        f.Button6.PerformClick()
    End Sub

End Class
