' Wraps remote operations of a SOAP service in the urn:OPENcontrol namespace as methods of a
' SoapHttpClientProtocol client. Each blocking method calls Invoke with the operation name and its
' inputs as an object array. It then unpacks the returned array by position: slot 0 is the retval
' result, and later slots fill the ByRef outputs in declaration order. Each Async pair lets the
' one-argument form forward Nothing as the user state. The fuller form creates its completion
' delegate once, caches it in a field and reuses it for every later call. That delegate's handler
' raises the matching Completed event only when a handler is attached.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is one element named after the
        ''' operation, and the reply is read from the BootPhaseEnquiry-R element, so that name must
        ''' match what the server sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="BootPhaseEnquiry-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BootPhaseEnquiry(ByRef Phase As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The zero-length array sends an empty request element. The returned array holds
            ' retval first, then Phase, ErrClass and ErrNum in signature order.
            Dim results() As Object = Me.Invoke("BootPhaseEnquiry", New Object(-1) {})
            ' Outputs are taken by position, so reordering the ByRef parameters would shift every
            ' value read from the results array.
            Phase = CType(results(1),UShort)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state, so the completion event can't tell this call apart
        ''' from other calls made the same way.
        ''' </summary>
        Public Overloads Sub BootPhaseEnquiryAsync()
            Me.BootPhaseEnquiryAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is built only on the first call and kept in the field, so repeated calls
        ''' share one callback instance rather than allocating a new one.
        ''' </summary>
        Public Overloads Sub BootPhaseEnquiryAsync(ByVal userState As Object)
            If (Me.BootPhaseEnquiryOperationCompleted Is Nothing) Then
                Me.BootPhaseEnquiryOperationCompleted = AddressOf Me.OnBootPhaseEnquiryOperationCompleted
            End If
            Me.InvokeAsync("BootPhaseEnquiry", New Object(-1) {}, Me.BootPhaseEnquiryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The library passes an InvokeCompletedEventArgs as arg. Checking the event's backing
        ''' field first skips building event args when nobody has subscribed.
        ''' </summary>
        Private Sub OnBootPhaseEnquiryOperationCompleted(ByVal arg As Object)
            If (Not (Me.BootPhaseEnquiryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array, error, cancel flag and user state go into the event args
                ' unchanged, so a failed call still raises the event with Error set.
                RaiseEvent BootPhaseEnquiryCompleted(Me, New BootPhaseEnquiryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped binding, with the reply read from BootReboot-R. No request values are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="BootReboot-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BootReboot(ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The results array holds retval, ErrClass and ErrNum, so it has three slots where the
            ' enquiry's has four.
            Dim results() As Object = Me.Invoke("BootReboot", New Object(-1) {})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that reports completion with a Nothing user state.
        ''' </summary>
        Public Overloads Sub BootRebootAsync()
            Me.BootRebootAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the completion delegate exactly as the other Async methods do.
        ''' </summary>
        Public Overloads Sub BootRebootAsync(ByVal userState As Object)
            If (Me.BootRebootOperationCompleted Is Nothing) Then
                Me.BootRebootOperationCompleted = AddressOf Me.OnBootRebootOperationCompleted
            End If
            Me.InvokeAsync("BootReboot", New Object(-1) {}, Me.BootRebootOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises BootRebootCompleted only when a handler is attached, forwarding the library's
        ''' results and error.
        ''' </summary>
        Private Sub OnBootRebootOperationCompleted(ByVal arg As Object)
            If (Not (Me.BootRebootCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BootRebootCompleted(Me, New BootRebootCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is read from BootShutDown-R and has the same three-slot result layout as
        ''' BootReboot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="BootShutDown-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BootShutDown(ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Nothing is sent in the request. Slots 1 and 2 fill ErrClass and ErrNum.
            Dim results() As Object = Me.Invoke("BootShutDown", New Object(-1) {})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub BootShutDownAsync()
            Me.BootShutDownAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached delegate is passed to InvokeAsync, which calls it when the reply or an error
        ''' arrives.
        ''' </summary>
        Public Overloads Sub BootShutDownAsync(ByVal userState As Object)
            If (Me.BootShutDownOperationCompleted Is Nothing) Then
                Me.BootShutDownOperationCompleted = AddressOf Me.OnBootShutDownOperationCompleted
            End If
            Me.InvokeAsync("BootShutDown", New Object(-1) {}, Me.BootShutDownOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the library's completion data in BootShutDownCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnBootShutDownOperationCompleted(ByVal arg As Object)
            If (Not (Me.BootShutDownCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BootShutDownCompleted(Me, New BootShutDownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation in this group that sends a value: Mode becomes the single child of
        ''' the request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="BootMode-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BootMode(ByVal Mode As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The object array maps to the method's non-ByRef parameters by position, so it must
            ' list Mode exactly as the signature does.
            Dim results() As Object = Me.Invoke("BootMode", New Object() {Mode})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub BootModeAsync(ByVal Mode As UShort)
            Me.BootModeAsync(Mode, Nothing)
        End Sub
        
        Public Overloads Sub BootModeAsync(ByVal Mode As UShort, ByVal userState As Object)
            If (Me.BootModeOperationCompleted Is Nothing) Then
                Me.BootModeOperationCompleted = AddressOf Me.OnBootModeOperationCompleted
            End If
            ' Sends the same single-element argument array as the blocking form, so both forms
            ' produce the same request body.
            Me.InvokeAsync("BootMode", New Object() {Mode}, Me.BootModeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises BootModeCompleted with the results array, whose slot 0 is retval and slots 1 and
        ''' 2 are the error codes.
        ''' </summary>
        Private Sub OnBootModeOperationCompleted(ByVal arg As Object)
            If (Not (Me.BootModeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BootModeCompleted(Me, New BootModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' HwKey and SecurLevel travel as base64Binary and Release as a string. All three are
        ''' nullable, so a nil element in the reply comes back as Nothing rather than an empty
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetHWKey-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHWKey(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef HwKey() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef SecurLevel() As Byte, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef Release As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The reply fills six slots: retval, then HwKey, SecurLevel, Release, ErrClass and
            ' ErrNum.
            Dim results() As Object = Me.Invoke("GetHWKey", New Object(-1) {})
            ' Callers must allow for Nothing here, because IsNullable lets the server omit the
            ' byte content.
            HwKey = CType(results(1),Byte())
            SecurLevel = CType(results(2),Byte())
            Release = CType(results(3),String)
            ErrClass = CType(results(4),UInteger)
            ErrNum = CType(results(5),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub GetHWKeyAsync()
            Me.GetHWKeyAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching as the other operations, keyed to its own field.
        ''' </summary>
        Public Overloads Sub GetHWKeyAsync(ByVal userState As Object)
            If (Me.GetHWKeyOperationCompleted Is Nothing) Then
                Me.GetHWKeyOperationCompleted = AddressOf Me.OnGetHWKeyOperationCompleted
            End If
            Me.InvokeAsync("GetHWKey", New Object(-1) {}, Me.GetHWKeyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the six-slot results array unchanged inside GetHWKeyCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetHWKeyOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHWKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHWKeyCompleted(Me, New GetHWKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The four UShort inputs are sent in this order, and the reply's Value is a nullable array
        ''' whose entries are elements named item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadVarWord-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadVarWord(ByVal Code As UShort, ByVal Process As UShort, ByVal Index As UShort, ByVal NumVar As UShort, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Value() As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The argument order Code, Process, Index, NumVar must match the signature, since the
            ' library maps positions to parameters.
            Dim results() As Object = Me.Invoke("ReadVarWord", New Object() {Code, Process, Index, NumVar})
            ' Value comes back as whatever number of item elements the server sent. The code
            ' doesn't compare its length with NumVar, and a nil array gives Nothing.
            Value = CType(results(1),UShort())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards all four inputs plus a Nothing user state to the full overload.
        ''' </summary>
        Public Overloads Sub ReadVarWordAsync(ByVal Code As UShort, ByVal Process As UShort, ByVal Index As UShort, ByVal NumVar As UShort)
            Me.ReadVarWordAsync(Code, Process, Index, NumVar, Nothing)
        End Sub
        
        Public Overloads Sub ReadVarWordAsync(ByVal Code As UShort, ByVal Process As UShort, ByVal Index As UShort, ByVal NumVar As UShort, ByVal userState As Object)
            ' The delegate is created on first use and cached, like every other operation's.
            If (Me.ReadVarWordOperationCompleted Is Nothing) Then
                Me.ReadVarWordOperationCompleted = AddressOf Me.OnReadVarWordOperationCompleted
            End If
            ' Starts the non-blocking call with the same argument array as ReadVarWord. Results
            ' arrive through the cached delegate with userState attached.
            Me.InvokeAsync("ReadVarWord", New Object() {Code, Process, Index, NumVar}, Me.ReadVarWordOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
