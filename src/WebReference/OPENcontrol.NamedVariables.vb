' Client-side SOAP calls that read and write named variables on a remote service and fetch a
' warning message, each offered as a blocking call plus an event-based asynchronous pair. The
' blocking methods put their inputs into an object array in parameter order and pass it to the
' inherited Invoke. They then unpack the returned array, where slot 0 is the return code and the
' later slots are the ByRef outputs in declared order. The asynchronous methods create a
' per-operation callback delegate on first use, pass it to InvokeAsync with the caller's
' userState, and let a private handler turn the base-class completion data into a typed event
' argument. Each handler raises its event only when a subscriber is attached, so a call started
' with no handler completes without any notification.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the Dword read without blocking and delivers the outcome through
        ''' ReadNamedVarDwordCompleted. userState is handed back unchanged in the event arguments,
        ''' so callers can match a completion to the request that produced it.
        ''' </summary>
        Public Overloads Sub ReadNamedVarDwordAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in the field,
            ' so every later call of this operation reuses it instead of allocating a new one.
            If (Me.ReadNamedVarDwordOperationCompleted Is Nothing) Then
                Me.ReadNamedVarDwordOperationCompleted = AddressOf Me.OnReadNamedVarDwordOperationCompleted
            End If
            ' The six inputs must appear in the same order as the server operation's parameters,
            ' because the wrapped request is serialized by position rather than by name.
            Me.InvokeAsync("ReadNamedVarDword", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3}, Me.ReadNamedVarDwordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this handler whether the request succeeds, faults or is cancelled, so
        ''' all three outcomes pass through here.
        ''' </summary>
        Private Sub OnReadNamedVarDwordOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate so that, with no subscriber, the completion data
            ' is dropped rather than wrapped in arguments that nobody reads.
            If (Not (Me.ReadNamedVarDwordCompletedEvent) Is Nothing) Then
                ' The cast holds only because this handler is passed to InvokeAsync, which
                ' supplies InvokeCompletedEventArgs; wiring it to another source would make the
                ' cast throw.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results uses the same positional layout as a blocking call: the return code
                ' first, then the outputs. Error and Cancelled are passed along, so a subscriber
                ' has to check them before relying on Results.
                RaiseEvent ReadNamedVarDwordCompleted(Me, New ReadNamedVarDwordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped document-literal binding: the request element takes the operation name in the
        ''' urn:OPENcontrol namespace, and the children of the ReadNamedVarDouble-R response element
        ''' become the results array. The empty action string sends an empty SOAPAction value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadNamedVarDouble-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadNamedVarDouble(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Value() As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Invoke blocks until the response arrives. If the server replies with a SOAP fault,
            ' Invoke throws a SoapException and none of the assignments below run, so the ByRef
            ' outputs keep whatever the caller passed in.
            Dim results() As Object = Me.Invoke("ReadNamedVarDouble", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3})
            ' Value is the first ByRef output, so it sits in slot 1. Its length is whatever the
            ' server sent back, and nothing here checks it against NumVar; a nil element yields
            ' Nothing.
            Value = CType(results(1),Double())
            ' ErrClass and ErrNum follow in slots 2 and 3. For example, a response of {0, {1.5,
            ' 2.5}, 4, 7} gives Value {1.5, 2.5}, ErrClass 4, ErrNum 7 and a return value of 0.
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The return code is read last from slot 0, which the retval attribute on the return
            ' type maps to the response's retval element.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without userState, which forwards Nothing. Completions from several calls made
        ''' this way carry no state that tells them apart.
        ''' </summary>
        Public Overloads Sub ReadNamedVarDoubleAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short)
            Me.ReadNamedVarDoubleAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same path as the blocking ReadNamedVarDouble, except that the outputs arrive later
        ''' inside ReadNamedVarDoubleCompletedEventArgs instead of through ByRef parameters.
        ''' </summary>
        Public Overloads Sub ReadNamedVarDoubleAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal userState As Object)
            ' The field starts as Nothing, so the delegate is assigned on the first call only.
            If (Me.ReadNamedVarDoubleOperationCompleted Is Nothing) Then
                Me.ReadNamedVarDoubleOperationCompleted = AddressOf Me.OnReadNamedVarDoubleOperationCompleted
            End If
            ' InvokeAsync returns at once. It captures the caller's synchronization context, so
            ' the handler below, and the event it raises, run on that context, for example the UI
            ' thread of a forms application.
            Me.InvokeAsync("ReadNamedVarDouble", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3}, Me.ReadNamedVarDoubleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per asynchronous ReadNamedVarDouble call after the response, fault or
        ''' cancellation is known.
        ''' </summary>
        Private Sub OnReadNamedVarDoubleOperationCompleted(ByVal arg As Object)
            ' Without a subscriber nothing is raised, so a result that arrives with no handler
            ' attached is lost.
            If (Not (Me.ReadNamedVarDoubleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event arguments are built from the four base-class values in this order:
                ' results, error, cancelled flag and user state.
                RaiseEvent ReadNamedVarDoubleCompleted(Me, New ReadNamedVarDoubleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The string read takes Length instead of NumVar, and that parameter comes after the three
        ''' indexes rather than before them. Any edit must keep this order in both the signature and
        ''' the argument array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadNamedVarString-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadNamedVarString(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Length As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef Value As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The argument array follows the signature order exactly: Process, name, Index1,
            ' Index2, Index3, Length.
            Dim results() As Object = Me.Invoke("ReadNamedVarString", New Object() {Process, pVarName, Index1, Index2, Index3, Length})
            ' Value comes back as one string, not as an array. Because the element is nullable, a
            ' nil response gives Nothing rather than an empty string.
            Value = CType(results(1),String)
            ' The error numbers sit in slots 2 and 3, the same as for the array reads, because
            ' Value again occupies slot 1.
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The return code in slot 0 is returned separately from ErrClass and ErrNum, so
            ' callers get three status values to inspect.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state to the full overload.
        ''' </summary>
        Public Overloads Sub ReadNamedVarStringAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Length As UShort)
            Me.ReadNamedVarStringAsync(Process, pVarName, Index1, Index2, Index3, Length, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the string read. Length travels in the request exactly as it does
        ''' in the blocking call.
        ''' </summary>
        Public Overloads Sub ReadNamedVarStringAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Length As UShort, ByVal userState As Object)
            ' Lazy creation of the completion delegate shared by every ReadNamedVarStringAsync
            ' call on this instance.
            If (Me.ReadNamedVarStringOperationCompleted Is Nothing) Then
                Me.ReadNamedVarStringOperationCompleted = AddressOf Me.OnReadNamedVarStringOperationCompleted
            End If
            ' The input order here must match the blocking ReadNamedVarString, or the server would
            ' receive Length in an index position.
            Me.InvokeAsync("ReadNamedVarString", New Object() {Process, pVarName, Index1, Index2, Index3, Length}, Me.ReadNamedVarStringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion data into ReadNamedVarStringCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnReadNamedVarStringOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when no handler is attached to ReadNamedVarStringCompleted.
            If (Not (Me.ReadNamedVarStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result sits in Results at position 1, behind the return code at
                ' position 0.
                RaiseEvent ReadNamedVarStringCompleted(Me, New ReadNamedVarStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Boolean values are sent as an Integer array, with each element serialized as an item
        ''' element. An empty array and Nothing produce different XML, because the array element is
        ''' nullable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteNamedVarBool-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteNamedVarBool(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal Value() As Integer, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Value is the seventh input and is passed ByVal, so the response carries only the
            ' return code and the two error numbers.
            Dim results() As Object = Me.Invoke("WriteNamedVarBool", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value})
            ' For write operations ErrClass is in slot 1, not slot 2 as in reads, because no value
            ' comes back. Copying a read method's indexes here would cast the wrong slot.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is the last slot, index 2. For example, a response of {0, 0, 0} gives a
            ' return value of 0 with both error numbers 0.
            ErrNum = CType(results(2),UInteger)
            ' The return code is cast from slot 0 to UShort; under Option Strict Off this cast is
            ' checked at run time rather than at compile time.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without userState for the Boolean write.
        ''' </summary>
        Public Overloads Sub WriteNamedVarBoolAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Integer)
            Me.WriteNamedVarBoolAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Value array is placed in the request as is; this method does not change it.
        ''' </summary>
        Public Overloads Sub WriteNamedVarBoolAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Integer, ByVal userState As Object)
            ' The delegate is built once per instance and then reused by later Boolean writes.
            If (Me.WriteNamedVarBoolOperationCompleted Is Nothing) Then
                Me.WriteNamedVarBoolOperationCompleted = AddressOf Me.OnWriteNamedVarBoolOperationCompleted
            End If
            ' Same seven inputs in the same order as the blocking WriteNamedVarBool.
            Me.InvokeAsync("WriteNamedVarBool", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value}, Me.WriteNamedVarBoolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the completion of an asynchronous Boolean write.
        ''' </summary>
        Private Sub OnWriteNamedVarBoolOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no argument object.
            If (Not (Me.WriteNamedVarBoolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For writes, Results holds the return code and the two error numbers, so
                ' subscribers read error values from positions 1 and 2.
                RaiseEvent WriteNamedVarBoolCompleted(Me, New WriteNamedVarBoolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Byte data is serialized as a single base64Binary element rather than as item elements,
        ''' so the whole array goes out as one encoded string. A Nothing array is sent as a nil
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteNamedVarByte-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteNamedVarByte(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByVal Value() As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Value is passed as the raw byte array, and the serializer performs the base64
            ' encoding.
            Dim results() As Object = Me.Invoke("WriteNamedVarByte", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value})
            ' As with the other writes, ErrClass is in slot 1.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' The return code is the first element of the response.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub WriteNamedVarByteAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Byte)
            Me.WriteNamedVarByteAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous byte write; the array reaches the serializer when the request is sent.
        ''' </summary>
        Public Overloads Sub WriteNamedVarByteAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Byte, ByVal userState As Object)
            ' The completion delegate for byte writes is created on the first call.
            If (Me.WriteNamedVarByteOperationCompleted Is Nothing) Then
                Me.WriteNamedVarByteOperationCompleted = AddressOf Me.OnWriteNamedVarByteOperationCompleted
            End If
            ' The argument order matches WriteNamedVarByte exactly.
            Me.InvokeAsync("WriteNamedVarByte", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value}, Me.WriteNamedVarByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called when the asynchronous byte write finishes in any way.
        ''' </summary>
        Private Sub OnWriteNamedVarByteOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before doing any work.
            If (Not (Me.WriteNamedVarByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base-class results for WriteNamedVarByteCompleted subscribers.
                RaiseEvent WriteNamedVarByteCompleted(Me, New WriteNamedVarByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Short values are sent as an item array of 16-bit signed integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteNamedVarShort-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteNamedVarShort(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal Value() As Short, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Value is the last input after the three indexes.
            Dim results() As Object = Me.Invoke("WriteNamedVarShort", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value})
            ' ErrClass is in slot 1 of the write response.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' Slot 0 holds the status that is returned.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload with no user state for the Short write.
        ''' </summary>
        Public Overloads Sub WriteNamedVarShortAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Short)
            Me.WriteNamedVarShortAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous Short write, using the same inputs as the blocking form.
        ''' </summary>
        Public Overloads Sub WriteNamedVarShortAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Short, ByVal userState As Object)
            ' Sets up the reusable completion delegate on first use.
            If (Me.WriteNamedVarShortOperationCompleted Is Nothing) Then
                Me.WriteNamedVarShortOperationCompleted = AddressOf Me.OnWriteNamedVarShortOperationCompleted
            End If
            ' Operation name and argument order must match WriteNamedVarShort.
            Me.InvokeAsync("WriteNamedVarShort", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value}, Me.WriteNamedVarShortOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion data into WriteNamedVarShortCompletedEventArgs.
        ''' </summary>
        Private Sub OnWriteNamedVarShortOperationCompleted(ByVal arg As Object)
            ' Does nothing when the event has no handlers.
            If (Not (Me.WriteNamedVarShortCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WriteNamedVarShortCompleted(Me, New WriteNamedVarShortCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Word values are sent as an item array of unsigned 16-bit integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteNamedVarWord-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteNamedVarWord(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal Value() As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The seven inputs are sent in signature order.
            Dim results() As Object = Me.Invoke("WriteNamedVarWord", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value})
            ' The write response starts with the return code, followed by ErrClass then ErrNum.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' The status comes from slot 0.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub WriteNamedVarWordAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As UShort)
            Me.WriteNamedVarWordAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous Word write.
        ''' </summary>
        Public Overloads Sub WriteNamedVarWordAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As UShort, ByVal userState As Object)
            ' The delegate field is filled only on the first call.
            If (Me.WriteNamedVarWordOperationCompleted Is Nothing) Then
                Me.WriteNamedVarWordOperationCompleted = AddressOf Me.OnWriteNamedVarWordOperationCompleted
            End If
            ' The inputs match the blocking WriteNamedVarWord.
            Me.InvokeAsync("WriteNamedVarWord", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value}, Me.WriteNamedVarWordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Word write.
        ''' </summary>
        Private Sub OnWriteNamedVarWordOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.WriteNamedVarWordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WriteNamedVarWordCompleted(Me, New WriteNamedVarWordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Long values are sent as an item array of 64-bit signed integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteNamedVarLong-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteNamedVarLong(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal Value() As Long, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Value is placed after Index3 in the argument array.
            Dim results() As Object = Me.Invoke("WriteNamedVarLong", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value})
            ' ErrClass is in slot 1, as for every write in this class.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' The return code is read from slot 0.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Overloads Sub WriteNamedVarLongAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Long)
            Me.WriteNamedVarLongAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous Long write.
        ''' </summary>
        Public Overloads Sub WriteNamedVarLongAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Long, ByVal userState As Object)
            ' The completion delegate is built once per instance.
            If (Me.WriteNamedVarLongOperationCompleted Is Nothing) Then
                Me.WriteNamedVarLongOperationCompleted = AddressOf Me.OnWriteNamedVarLongOperationCompleted
            End If
            ' The argument order matches WriteNamedVarLong.
            Me.InvokeAsync("WriteNamedVarLong", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value}, Me.WriteNamedVarLongOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Long write.
        ''' </summary>
        Private Sub OnWriteNamedVarLongOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteNamedVarLongCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises WriteNamedVarLongCompleted with the four base-class values.
                RaiseEvent WriteNamedVarLongCompleted(Me, New WriteNamedVarLongCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Dword values are sent here as an item array of ULong, 64-bit unsigned values, so each
        ''' element is serialized in that type's range.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteNamedVarDword-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteNamedVarDword(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal Value() As ULong, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The ULong array becomes the seventh request element.
            Dim results() As Object = Me.Invoke("WriteNamedVarDword", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value})
            ' ErrClass is in slot 1 of the write response.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' Slot 0 holds the return status.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without userState for the Dword write.
        ''' </summary>
        Public Overloads Sub WriteNamedVarDwordAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As ULong)
            Me.WriteNamedVarDwordAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous Dword write.
        ''' </summary>
        Public Overloads Sub WriteNamedVarDwordAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As ULong, ByVal userState As Object)
            ' The delegate is assigned on the first call only.
            If (Me.WriteNamedVarDwordOperationCompleted Is Nothing) Then
                Me.WriteNamedVarDwordOperationCompleted = AddressOf Me.OnWriteNamedVarDwordOperationCompleted
            End If
            ' The inputs match the blocking WriteNamedVarDword.
            Me.InvokeAsync("WriteNamedVarDword", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value}, Me.WriteNamedVarDwordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Dword write.
        ''' </summary>
        Private Sub OnWriteNamedVarDwordOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteNamedVarDwordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with results, error, cancellation flag and user state.
                RaiseEvent WriteNamedVarDwordCompleted(Me, New WriteNamedVarDwordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Double values are sent as an item array; each item is not nullable, so every element
        ''' must hold a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteNamedVarDouble-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteNamedVarDouble(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal Value() As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Value comes after Index3 in the request.
            Dim results() As Object = Me.Invoke("WriteNamedVarDouble", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value})
            ' ErrClass is in slot 1 of the write response.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' The status is read from slot 0.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub WriteNamedVarDoubleAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Double)
            Me.WriteNamedVarDoubleAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous Double write.
        ''' </summary>
        Public Overloads Sub WriteNamedVarDoubleAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal NumVar As UShort, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Value() As Double, ByVal userState As Object)
            ' Creates the completion delegate on first use.
            If (Me.WriteNamedVarDoubleOperationCompleted Is Nothing) Then
                Me.WriteNamedVarDoubleOperationCompleted = AddressOf Me.OnWriteNamedVarDoubleOperationCompleted
            End If
            ' The argument order matches WriteNamedVarDouble.
            Me.InvokeAsync("WriteNamedVarDouble", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3, Value}, Me.WriteNamedVarDoubleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Double write.
        ''' </summary>
        Private Sub OnWriteNamedVarDoubleOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteNamedVarDoubleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises WriteNamedVarDoubleCompleted only when the check above found subscribers.
                RaiseEvent WriteNamedVarDoubleCompleted(Me, New WriteNamedVarDoubleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The string write, like the string read, takes Length after the indexes and has no
        ''' NumVar; Value is a single nullable string placed last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteNamedVarString-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteNamedVarString(ByVal Process As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Length As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Value As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Seven inputs: Process, name, the three indexes, Length, then Value. Swapping Length
            ' and Value would send the text in the length position.
            Dim results() As Object = Me.Invoke("WriteNamedVarString", New Object() {Process, pVarName, Index1, Index2, Index3, Length, Value})
            ' No value comes back, so ErrClass is in slot 1.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' The return code is in slot 0.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without userState for the string write.
        ''' </summary>
        Public Overloads Sub WriteNamedVarStringAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Length As UShort, ByVal Value As String)
            Me.WriteNamedVarStringAsync(Process, pVarName, Index1, Index2, Index3, Length, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous string write.
        ''' </summary>
        Public Overloads Sub WriteNamedVarStringAsync(ByVal Process As UShort, ByVal pVarName As String, ByVal Index1 As UShort, ByVal Index2 As Short, ByVal Index3 As Short, ByVal Length As UShort, ByVal Value As String, ByVal userState As Object)
            ' The delegate is built on the first call.
            If (Me.WriteNamedVarStringOperationCompleted Is Nothing) Then
                Me.WriteNamedVarStringOperationCompleted = AddressOf Me.OnWriteNamedVarStringOperationCompleted
            End If
            ' The argument order must match the blocking WriteNamedVarString.
            Me.InvokeAsync("WriteNamedVarString", New Object() {Process, pVarName, Index1, Index2, Index3, Length, Value}, Me.WriteNamedVarStringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the string write.
        ''' </summary>
        Private Sub OnWriteNamedVarStringOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteNamedVarStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data for WriteNamedVarStringCompleted.
                RaiseEvent WriteNamedVarStringCompleted(Me, New WriteNamedVarStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no inputs; the warning text and both error numbers come back through ByRef
        ''' parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadWarningMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadWarningMsg(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef WarningMsg As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' New Object(-1) {} is an empty array, because an upper bound of -1 gives zero
            ' elements, so the request element has no children.
            Dim results() As Object = Me.Invoke("ReadWarningMsg", New Object(-1) {})
            ' The message is in slot 1 and may be Nothing, since the element is nullable.
            WarningMsg = CType(results(1),String)
            ' ErrClass and ErrNum follow in slots 2 and 3, the same as in the reads.
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' Slot 0 holds the return code.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ReadWarningMsgAsync()
            Me.ReadWarningMsgAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of ReadWarningMsg. The message arrives in the event's Results at
        ''' position 1.
        ''' </summary>
        Public Overloads Sub ReadWarningMsgAsync(ByVal userState As Object)
            ' The completion delegate for ReadWarningMsg is created once and reused.
            If (Me.ReadWarningMsgOperationCompleted Is Nothing) Then
                Me.ReadWarningMsgOperationCompleted = AddressOf Me.OnReadWarningMsgOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking call.
            Me.InvokeAsync("ReadWarningMsg", New Object(-1) {}, Me.ReadWarningMsgOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
