Public Class Form1

    Private dataFolio As DataTable

    Private Sub cmdAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgregar.Click
        'Agregar una nueva fila al datagrid cuando le den click al boton de "Agregar"
        If dataFolio Is Nothing Then
            dataFolio = New DataTable
            dataFolio.Columns.Add("NumFolio")
            ' NumFolio is the table's primary key, so a folio number already listed throws
            ' ConstraintException and is shown by the Catch below.
            dataFolio.Constraints.Add("constrait1", dataFolio.Columns("NumFolio"), True)


            dataFolio.Columns.Add("Recinto")


            dataFolio.Columns.Add("Circuitos")

            dataFolio.Columns.Add("TipoTrafico")

            dataFolio.Columns.Add("FechaCreacion")

            dataFolio.Columns.Add("Buque")

            dataFolio.Columns.Add("Conocimiento")

            dataFolio.Columns.Add("Pedimento")

            dataFolio.Columns.Add("FechaArt23")

            dataFolio.Columns.Add("FechaHoraProgramada")

            dataFolio.Columns.Add("DestinoOrigen")

            dataFolio.Columns.Add("Observaciones")

            dataFolio.Columns.Add("ServicioExtraordinario")

            dataFolio.Columns.Add("PatenteAduanal")
        End If
        Try
            Dim newRow As DataRow = dataFolio.NewRow()
            newRow.Item("NumFolio") = txtNumFolio.Text
            ' Takes the first three characters of the folio, e.g. "123456" gives "123". A folio
            ' shorter than three characters throws here, so no row is added.
            newRow.Item("Recinto") = txtNumFolio.Text.Substring(0, 3) 'suponiendo que los 3 primeros números del folio corresponden al tipo de aduana
            newRow.Item("Circuitos") = CInt(txtCircuitos.Text)
            newRow.Item("TipoTrafico") = txtTrafico.Text
            ' Stored as text in the current culture's date format. CDate reads it back in
            ' cmdGuardar, so both steps must run under the same culture.
            newRow.Item("FechaCreacion") = DateAndTime.Today.ToString
            newRow.Item("Buque") = txtBuque.Text
            newRow.Item("Conocimiento") = txtConocimiento.Text
            newRow.Item("Pedimento") = txtPedimento.Text
            newRow.Item("FechaArt23") = txtFecArt23.Text
            newRow.Item("FechaHoraProgramada") = txtFecHoraProg.Text
            newRow.Item("DestinoOrigen") = txtDestOri.Text
            newRow.Item("Observaciones") = txtObservaciones.Text
            newRow.Item("ServicioExtraordinario") = txtServicioE.Text
            newRow.Item("PatenteAduanal") = txtPatente.Text


            ' Any failure before this line leaves the table unchanged and shows its message to the
            ' user.
            dataFolio.Rows.Add(newRow)
        Catch ex As Exception
            'error al agregar folio
            MsgBox(ex.Message)
        End Try

        ' Rebinding on every click also shows the grid when the first add failed but the table was
        ' still created.
        dgvFolios.DataSource = dataFolio

    End Sub

    ''' <summary>
    ''' With no folio listed, or a policy expiry that is not a date, it says so and sends nothing.
    ''' </summary>
    Private Sub cmdGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGuardar.Click
        If dataFolio Is Nothing OrElse dataFolio.Rows.Count = 0 Then
            MsgBox("Agregue al menos un folio")
            Exit Sub
        End If
        'Notificar Arribo
        'El folio, el número de control, la patente, la inscripción del Agente aduanal o apoderado autorizado, el trafico
        'los circuitos y la fechas en los que la mercancía está autorizada en el sistema automatizado de selección
        Dim mClient As New wsrecintos.recintoSoapClient
        Dim mRequest As New wsrecintos.RequestNotificaArriboTransporte

        mRequest.Operaciones = New wsrecintos.Operacion
        mRequest.Operaciones.IdOperacion = txtIdOperacion.Text

        mRequest.Chofer = New wsrecintos.Operador

        mRequest.Chofer.NombreOperador = txtNombre.Text
        mRequest.Chofer.ApaternoOperador = txtApaterno.Text
        mRequest.Chofer.AmaternoOperador = txtAmaterno.Text
        mRequest.Chofer.FechaNacOperador = txtFecNacOp.Text
        mRequest.Chofer.CURPOperador = txtCurp.Text
        mRequest.Chofer.NSSOperador = txtNss.Text
        mRequest.Chofer.NumLicOperador = txtNumLic.Text
        mRequest.Chofer.FecVenLicOperador = txtVencLic.Text
        mRequest.Chofer.TipoLicOperador = txtTipoLic.Text
        mRequest.Chofer.Tag_RFID = txtTagOperador.Text

        mRequest.Camion = New wsrecintos.Transporte
        mRequest.Camion.NumEconomico = txtNumEconomico.Text
        mRequest.Camion.PlacaCamion = txtPlaca.Text
        mRequest.Camion.Num_Serie = txtNumSerie.Text
        mRequest.Camion.NumMotor = txtNumMotor.Text
        mRequest.Camion.Marca = txtMarcaCamion.Text
        mRequest.Camion.TipoCamion = txtTipoCamion.Text
        mRequest.Camion.Año = txtAnio.Text
        mRequest.Camion.Color = txtColor.Text
        mRequest.Camion.Propietario = txtPropietario.Text
        mRequest.Camion.NumPoliza = txtNumPoliza.Text
        If Not IsDate(txtVencPoliza.Text) Then
            MsgBox("Vencimiento Poliza no es una fecha")
            Exit Sub
        End If
        mRequest.Camion.FecVenPol = CDate(txtVencPoliza.Text)
        mRequest.Camion.TagRFID = txtTagCamion.Text

        Dim mResponse As New wsrecintos.ResponseNotificaArriboTransporte

        ' Sizes the array to exactly one entry per grid row, e.g. 3 rows give indices 0 to 2.
        ReDim mRequest.Folio(dataFolio.Rows.Count - 1)

        For i As Integer = 0 To dataFolio.Rows.Count - 1
            mRequest.Folio(i) = New wsrecintos.Folios

            mRequest.Folio(i).Buque = CStr(dataFolio.Rows(i).Item("Buque"))
            ' Agregar lists only a whole number of Circuitos, so CInt reads it back here.
            mRequest.Folio(i).Circuitos = CInt(dataFolio.Rows(i).Item("Circuitos"))
            mRequest.Folio(i).Conocimiento = CStr(dataFolio.Rows(i).Item("Conocimiento"))
            mRequest.Folio(i).DestinoOrigen = CStr(dataFolio.Rows(i).Item("DestinoOrigen"))
            mRequest.Folio(i).FechaArt23 = CStr(dataFolio.Rows(i).Item("FechaArt23"))
            mRequest.Folio(i).FechaCreacion = CDate(dataFolio.Rows(i).Item("FechaCreacion"))
            mRequest.Folio(i).FechaHoraProgramada = CStr(dataFolio.Rows(i).Item("FechaHoraProgramada"))
            mRequest.Folio(i).NumFolio = CStr(dataFolio.Rows(i).Item("NumFolio"))
            mRequest.Folio(i).Observaciones = CStr(dataFolio.Rows(i).Item("Observaciones"))
            mRequest.Folio(i).PatenteAduanal = CStr(dataFolio.Rows(i).Item("PatenteAduanal"))
            mRequest.Folio(i).Pedimento = CStr(dataFolio.Rows(i).Item("Pedimento"))
            mRequest.Folio(i).Recinto = CStr(dataFolio.Rows(i).Item("Recinto"))
            mRequest.Folio(i).ServicioExtraordinario = CStr(dataFolio.Rows(i).Item("ServicioExtraordinario"))
            mRequest.Folio(i).TipoTrafico = CStr(dataFolio.Rows(i).Item("TipoTrafico"))
        Next

        ' Only the service call is guarded. Transport or service errors are shown by their message
        ' text. The client is closed after the answer, or aborted on an error.
        Try

            mResponse = mClient.NotificaArriboTransporte(mRequest)

            MsgBox(mResponse.Mensaje)
            mClient.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            mClient.Abort()

        End Try
    End Sub

    Public Structure DetFolios
        Dim NumFolio As String
        Dim Recinto As String
        Dim Regimen As String
        Dim Circuitos As Integer
        Dim TipoTrafico As String
        Dim FechaCreacion As Date
        Dim Buque As String
        Dim Conocimiento As String
        Dim Pedimento As String
        Dim FechaArt23 As String
        Dim FechaHoraProgramada As String
        Dim DestinoOrigen As String
        Dim Observaciones As String
        Dim ServicioExtraordinario As String
        Dim PatenteAduanal As String
    End Structure

End Class
