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

End Class
