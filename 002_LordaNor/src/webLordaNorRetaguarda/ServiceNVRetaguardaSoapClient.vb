Namespace webLordaNorRetaguarda

    ' The program's SOAP client: the operations of part 001's proxy, sent to the endpoint address
    ' and with the timeouts that criar_obj_web sets.
    Partial Public Class ServiceNVRetaguardaSoapClient
        Inherits Global.ObraTo.webLordaNorRetaguarda.ServiceNVRetaguarda

        Public Class ClienteEndpoint
            Public Property Address As System.ServiceModel.EndpointAddress
            Public Property Binding As New System.ServiceModel.BasicHttpBinding()
        End Class

        Public ReadOnly Property Endpoint As New ClienteEndpoint()

        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
            If Endpoint.Address IsNot Nothing Then
                uri = Endpoint.Address.Uri
            End If
            Dim req As System.Net.WebRequest = MyBase.GetWebRequest(uri)
            req.Timeout = CInt(Math.Max(Endpoint.Binding.SendTimeout.TotalMilliseconds, Endpoint.Binding.ReceiveTimeout.TotalMilliseconds))
            Return req
        End Function

    End Class

End Namespace
