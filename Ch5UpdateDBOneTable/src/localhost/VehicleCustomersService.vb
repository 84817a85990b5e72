' Acts as a SOAP client for a remote service with two operations: fetching a CarsDataSet1 and
' sending one back to be saved. Each operation has a blocking form built on Invoke and an
' asynchronous form built on InvokeAsync, which reports back through a cached SendOrPostCallback
' that raises the matching Completed event. The constructor reads the endpoint from application
' settings. The shadowed Url and UseDefaultCredentials properties share a flag, so default
' credentials switched on automatically for a local endpoint are dropped when the address moves to
' a non-local host.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="VehicleCustomersServiceSoap", [Namespace]:="http://McService.org/")>  _
    Public Class VehicleCustomersService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private getCarsDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private saveCarsDatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor turned on default credentials by itself for a local
        ''' endpoint. Any assignment through UseDefaultCredentials sets it to true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.Ch5_Update_DB_One_Table_localhost_VehicleCustomersService
            ' For example, a URL with host localhost and port 8080 counts as local, so default
            ' credentials are enabled automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The old address is tested before MyBase.Url is replaced. Credentials are cleared
                ' only when moving from a local to a non-local address, and only if nobody set
                ' them explicitly.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Marking the choice as explicit stops a later Url change from overriding it.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event getCarsDataSetCompleted As getCarsDataSetCompletedEventHandler
        
        Public Event saveCarsDatasetCompleted As saveCarsDatasetCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://McService.org/getCarsDataSet", RequestNamespace:="http://McService.org/", ResponseNamespace:="http://McService.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCarsDataSet() As CarsDataSet1
            ' The operation takes no parameters, hence the empty argument array. The first element
            ' of the returned array holds the response body.
            Dim results() As Object = Me.Invoke("getCarsDataSet", New Object(-1) {})
            Return CType(results(0),CarsDataSet1)
        End Function
        
        Public Overloads Sub getCarsDataSetAsync()
            Me.getCarsDataSetAsync(Nothing)
        End Sub
        
        Public Overloads Sub getCarsDataSetAsync(ByVal userState As Object)
            ' The delegate is created once and reused for every later asynchronous call.
            If (Me.getCarsDataSetOperationCompleted Is Nothing) Then
                Me.getCarsDataSetOperationCompleted = AddressOf Me.OngetCarsDataSetOperationCompleted
            End If
            Me.InvokeAsync("getCarsDataSet", New Object(-1) {}, Me.getCarsDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCarsDataSetOperationCompleted(ByVal arg As Object)
            ' With no subscribers the completed result is discarded and no cast is attempted.
            If (Not (Me.getCarsDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole, so the event args can expose the dataset, the error or
                ' the cancellation state.
                RaiseEvent getCarsDataSetCompleted(Me, New getCarsDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://McService.org/saveCarsDataset", RequestNamespace:="http://McService.org/", ResponseNamespace:="http://McService.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub saveCarsDataset(ByVal carsDataSet As CarsDataSet1)
            ' The Invoke result is ignored because this operation returns nothing.
            Me.Invoke("saveCarsDataset", New Object() {carsDataSet})
        End Sub
        
        Public Overloads Sub saveCarsDatasetAsync(ByVal carsDataSet As CarsDataSet1)
            Me.saveCarsDatasetAsync(carsDataSet, Nothing)
        End Sub
        
        Public Overloads Sub saveCarsDatasetAsync(ByVal carsDataSet As CarsDataSet1, ByVal userState As Object)
            If (Me.saveCarsDatasetOperationCompleted Is Nothing) Then
                Me.saveCarsDatasetOperationCompleted = AddressOf Me.OnsaveCarsDatasetOperationCompleted
            End If
            Me.InvokeAsync("saveCarsDataset", New Object() {carsDataSet}, Me.saveCarsDatasetOperationCompleted, userState)
        End Sub
        
        Private Sub OnsaveCarsDatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.saveCarsDatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, plain AsyncCompletedEventArgs carries only the error,
                ' cancellation and user state.
                RaiseEvent saveCarsDatasetCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call started with the same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null or empty URL is treated as non-local rather than being parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws on a malformed string, so a bad URL fails here.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both checks must pass. localhost on port 80 returns false, and so does any other
            ' host on port 8080. The host comparison ignores case.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
