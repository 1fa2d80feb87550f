<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test drives demorecinto.Form1 through its own controls, and the assembly attribute runs
''' them one at a time, so Clic can treat any open form other than f as the message box.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ElProgramaAbreLaVentanaDemo()
        Using f As New demorecinto.Form1
            f.Show()
            Assert.Equal("Demo", f.Text)
            Assert.True(f.Visible)
            Assert.True(f.cmdAgregar.Visible AndAlso f.cmdGuardar.Visible AndAlso f.dgvFolios.Visible)
            Assert.Equal("Agregar", f.cmdAgregar.Text)
            Assert.Equal("Guardar", f.cmdGuardar.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AgregarListaCadaFolioConSuRecinto()
        Using f As New demorecinto.Form1
            f.Show()
            Agregar(f, "123456")
            Agregar(f, "456789")
            Dim tabla = CType(f.dgvFolios.DataSource, DataTable)
            Assert.Equal({"123456", "456789"}, tabla.AsEnumerable().Select(Function(r) CStr(r("NumFolio"))))
            ' The expected Recinto of each row is the first three characters of its folio: 123456
            ' gives 123 and 456789 gives 456.
            Assert.Equal({"123", "456"}, tabla.AsEnumerable().Select(Function(r) CStr(r("Recinto"))))
        End Using
    End Sub

    <Fact>
    Public Sub AgregarDejaFueraUnFolioYaListadoOCorto()
        Using f As New demorecinto.Form1
            f.Show()
            Agregar(f, "123456")
            ' The repeated 123456, the two-character 12 and 789012 with empty Circuitos must all
            ' be refused, leaving one row.
            Agregar(f, "123456")
            Agregar(f, "12")
            Agregar(f, "789012", "")
            Dim tabla = CType(f.dgvFolios.DataSource, DataTable)
            Assert.Equal(1, tabla.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub GuardarMuestraLaRespuestaDelRecinto()
        ' The service is hosted at the address the generated client is configured for, so the
        ' form's call reaches it; the host closes when the test ends.
        Dim direccion As Uri = New wsrecintos.recintoSoapClient().Endpoint.Address.Uri
        Using host As New ServiceHost(GetType(recinto.ServicioRecinto), direccion)
            host.AddServiceEndpoint(GetType(wsrecintos.recintoSoap), New BasicHttpBinding(), "")
            host.Open()
            Using f As New demorecinto.Form1
                f.Show()
                EscribirAviso(f)
                Agregar(f, "123456")
                Agregar(f, "456789")
                Dim mensaje As String = Guardar(f)
                ' EscribirAviso never fills the maternal surname, and the service drops empty name
                ' parts, so the operator appears as exactly Juan Perez.
                For Each dato In {"OP-7", "ABC123", "Juan Perez", "123456", "456789"}
                    Assert.Contains(dato, mensaje)
                Next
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GuardarSinFolioOSinVencimientoDePolizaLoDiceYSigue()
        Using f As New demorecinto.Form1
            f.Show()
            EscribirAviso(f)
            Assert.Equal("Agregue al menos un folio", Guardar(f))
            Agregar(f, "12")
            ' 12 is refused by Agregar, so the table is still empty and the message repeats.
            Assert.Equal("Agregue al menos un folio", Guardar(f))
            Agregar(f, "123456")
            f.txtVencPoliza.Text = ""
            ' Once a folio is listed, a blank due date is reported with its own message.
            Assert.Equal("Vencimiento Poliza no es una fecha", Guardar(f))
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub GuardarSinServicioMuestraElErrorDeLaLlamadaYSigue()
        ' With no host open, this direct call fails, and its message is the text the form is
        ' expected to show.
        Dim llamada As Exception = Assert.ThrowsAny(Of Exception)(
            Function() New wsrecintos.recintoSoapClient().NotificaArriboTransporte(New wsrecintos.RequestNotificaArriboTransporte))
        Using f As New demorecinto.Form1
            f.Show()
            EscribirAviso(f)
            Agregar(f, "123456")
            Assert.Equal(llamada.Message, Guardar(f))
            Assert.True(f.Visible)
        End Using
    End Sub

    ' Escribe la operacion, el operador y la unidad, con su vencimiento de poliza.
    Private Sub EscribirAviso(ByVal f As demorecinto.Form1)
        f.txtIdOperacion.Text = "OP-7"
        f.txtNombre.Text = "Juan"
        f.txtApaterno.Text = "Perez"
        f.txtPlaca.Text = "ABC123"
        f.txtVencPoliza.Text = "2027-06-30"
    End Sub

    Private Function Guardar(ByVal f As demorecinto.Form1) As String
        Return Clic(f, f.cmdGuardar)
    End Function

    ' Da click en el boton; un Timer cierra el MsgBox (bajo Mono, uno de Application.OpenForms) y
    ' devuelve su texto, o Nothing si no hubo MsgBox.
    Private Function Clic(ByVal f As demorecinto.Form1, ByVal boton As Button) As String
        ' Stays Nothing when no box opens, as when Agregar accepts a folio silently.
        Dim texto As String = Nothing
        Using reloj As New Timer With {.Interval = 100}
            AddHandler reloj.Tick,
                Sub()
                    Dim caja As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(c) c IsNot f)
                    ' Ticks before the box opens do nothing and wait for the next interval.
                    If caja Is Nothing Then Return
                    ' Stopping first keeps a later tick from acting on another form.
                    reloj.Stop()
                    ' The text is read by reflection from the box's non-public msgbox_text field.
                    texto = CStr(caja.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(caja))
                    caja.Close()
                End Sub
            reloj.Start()
            ' PerformClick blocks while the modal box is open, and the timer's handler closes it
            ' from inside that wait.
            boton.PerformClick()
        End Using
        Return texto
    End Function

    ' Escribe un folio con sus Circuitos, el mismo Trafico y Patente vacia, y da click en Agregar.
    Private Sub Agregar(ByVal f As demorecinto.Form1, ByVal numFolio As String, Optional ByVal circuitos As String = "2")
        f.txtNumFolio.Text = numFolio
        f.txtCircuitos.Text = circuitos
        ' Every folio gets the same Trafico.
        f.txtTrafico.Text = "M"
        Clic(f, f.cmdAgregar)
    End Sub

End Class
