' Stand-in for the customs precinct's web service, which can't be had here. It implements the
' project's own contract recintoSoap and answers each NotificaArriboTransporte with Codigo 0, a
' Mensaje built from what it received and the time it received it.
'
' Run as: mono recinto.exe [address]. Without an address it listens at the endpoint address of
' demorecinto/App.config.

Public Class ServicioRecinto
    Implements recintoSoap

    Public Function NotificaArriboTransporte(ByVal request As NotificaArriboTransporteRequest) As NotificaArriboTransporteResponse Implements recintoSoap.NotificaArriboTransporte
        Dim aviso As RequestNotificaArriboTransporte = request.Body.Recinto
        Dim folios As String = String.Join(", ", aviso.Folio.Select(Function(f) f.NumFolio))
        Dim operador As String = String.Join(" ", {aviso.Chofer.NombreOperador, aviso.Chofer.ApaternoOperador, aviso.Chofer.AmaternoOperador}.Where(Function(n) n <> ""))
        Dim mensaje As String = String.Format("Arribo registrado. Operacion {0}, placa {1}, operador {2}, folios {3}",
            aviso.Operaciones.IdOperacion, aviso.Camion.PlacaCamion, operador, folios)
        Dim respuesta As New ResponseNotificaArriboTransporte With {.Codigo = 0, .Mensaje = mensaje, .Fecha = Now}
        Console.WriteLine("{0:s} {1}", respuesta.Fecha, mensaje)
        Return New NotificaArriboTransporteResponse(New NotificaArriboTransporteResponseBody(respuesta))
    End Function

End Class

Module Programa

    Sub Main(ByVal args() As String)
        Dim direccion As Uri = If(args.Length > 0, New Uri(args(0)), New recintoSoapClient().Endpoint.Address.Uri)
        Dim host As New ServiceHost(GetType(ServicioRecinto), direccion)
        host.AddServiceEndpoint(GetType(recintoSoap), New BasicHttpBinding(), "")
        host.Open()
        Console.WriteLine("Recinto escuchando en {0}", direccion)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
