' Client-side SOAP proxy calls that read and write variables on a remote service in the
' urn:OPENcontrol namespace, built on SoapHttpClientProtocol. Each operation has a blocking method
' that calls Invoke and unpacks the returned object array into a UInt16 result plus ByRef outputs.
' It also has two Async overloads, the shorter forwarding with a Nothing user state, and a private
' callback that turns InvokeCompletedEventArgs into a typed event. The longer Async overload
' stores its callback in a per-operation delegate field on first use, so later calls on the same
' instance reuse it.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when an asynchronous ReadVarWord call finishes. The protocol base hands over the
        ''' completion data typed as Object, so it is cast back to InvokeCompletedEventArgs before
        ''' use.
        ''' </summary>
        Private Sub OnReadVarWordOperationCompleted(ByVal arg As Object)
            ' ReadVarWordCompletedEvent is the backing delegate Visual Basic generates for the
            ' ReadVarWordCompleted event. Testing it skips building the event args when nobody has
            ' subscribed, since RaiseEvent on its own would simply do nothing.
            If (Not (Me.ReadVarWordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A faulted
                ' or cancelled call therefore still raises the event, and handlers have to look at
                ' Error and Cancelled themselves.
                RaiseEvent ReadVarWordCompleted(Me, New ReadVarWordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Maps the method to a document/literal wrapped SOAP call. The inputs are wrapped in one
        ''' request element in urn:OPENcontrol, and the reply is read from an element named
        ''' ReadVarDouble-R in the same namespace. The empty first argument sends an empty
        ''' SOAPAction. If ResponseElementName or ResponseNamespace stops matching what the service
        ''' returns, the reply cannot be deserialized.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadVarDouble-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadVarDouble(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal NumVar As UInt16, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Value() As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            ' Invoke finds this method by the name string to read its SOAP attributes, so the
            ' string must equal the method name exactly. The object array carries only the four
            ' inputs, in declaration order. A SOAP fault or transport failure throws here, before
            ' any ByRef output below is assigned, so the caller's variables keep their previous
            ' values.
            Dim results() As Object = Me.Invoke("ReadVarDouble", New Object() {Code, Process, Index, NumVar})
            ' results(0) is always the retval element, and the outputs follow in declaration
            ' order, which puts Value at index 1. If the reply holds a nil array, CType of Nothing
            ' gives Nothing, so Value can come back as Nothing. Its length is not compared with
            ' NumVar.
            Value = CType(results(1),Double())
            ' ErrClass and ErrNum sit at indexes 2 and 3 only because the output array precedes
            ' them; each is unboxed to UInteger.
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The retval is returned only after every ByRef output has been written, so callers
            ' see the status code and the error fields from the same reply.
            Return CType(results(0),UInt16)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state. A completion raised from this overload therefore
        ''' carries no object that tells it apart from other calls started the same way.
        ''' </summary>
        Public Overloads Sub ReadVarDoubleAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal NumVar As UInt16)
            Me.ReadVarDoubleAsync(Code, Process, Index, NumVar, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking; the result arrives through the ReadVarDoubleCompleted
        ''' event rather than as a return value.
        ''' </summary>
        Public Overloads Sub ReadVarDoubleAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal NumVar As UInt16, ByVal userState As Object)
            ' The delegate is created on first use and kept in the field, so every later
            ' ReadVarDouble call on this instance reuses it and completes through
            ' OnReadVarDoubleOperationCompleted.
            If (Me.ReadVarDoubleOperationCompleted Is Nothing) Then
                Me.ReadVarDoubleOperationCompleted = AddressOf Me.OnReadVarDoubleOperationCompleted
            End If
            ' InvokeAsync returns at once and the callback runs when the reply arrives. A
            ' non-Nothing userState that is still pending on this proxy makes InvokeAsync throw,
            ' so overlapping calls need distinct state objects.
            Me.InvokeAsync("ReadVarDouble", New Object() {Code, Process, Index, NumVar}, Me.ReadVarDoubleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Results inside the completion data have the same layout as in the blocking call: retval
        ''' at 0, then Value, ErrClass and ErrNum.
        ''' </summary>
        Private Sub OnReadVarDoubleOperationCompleted(ByVal arg As Object)
            ' Skips allocating event args when no handler is attached.
            If (Not (Me.ReadVarDoubleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadVarDoubleCompleted(Me, New ReadVarDoubleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Value is an input here. It is serialized as a wrapper element holding one item element
        ''' per entry; IsNullable True on the wrapper sends a Nothing array as nil rather than
        ''' leaving it out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteVarWord-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteVarWord(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal NumVar As UInt16, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal Value() As UInt16, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            ' Value travels as the fifth request value after NumVar. NumVar is sent as given and
            ' is not compared with Value.Length.
            Dim results() As Object = Me.Invoke("WriteVarWord", New Object() {Code, Process, Index, NumVar, Value})
            ' With no output array in the reply, ErrClass and ErrNum move down to indexes 1 and 2.
            ' Copying the read methods' indexes 2 and 3 here would misread the reply.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' Index 0 still holds the retval, as in every operation.
            Return CType(results(0),UInt16)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state to the full overload below.
        ''' </summary>
        Public Overloads Sub WriteVarWordAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal NumVar As UInt16, ByVal Value() As UInt16)
            Me.WriteVarWordAsync(Code, Process, Index, NumVar, Value, Nothing)
        End Sub
        
        Public Overloads Sub WriteVarWordAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal NumVar As UInt16, ByVal Value() As UInt16, ByVal userState As Object)
            ' Same one-time delegate caching as the other operations; the field is per operation,
            ' so each operation's callback stays separate.
            If (Me.WriteVarWordOperationCompleted Is Nothing) Then
                Me.WriteVarWordOperationCompleted = AddressOf Me.OnWriteVarWordOperationCompleted
            End If
            ' The request array must match the blocking WriteVarWord call exactly, because both go
            ' to the same SOAP operation.
            Me.InvokeAsync("WriteVarWord", New Object() {Code, Process, Index, NumVar, Value}, Me.WriteVarWordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds WriteVarWordCompletedEventArgs. Its Results array has only retval, ErrClass and
        ''' ErrNum, because nothing but status comes back from a write.
        ''' </summary>
        Private Sub OnWriteVarWordOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteVarWordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WriteVarWordCompleted(Me, New WriteVarWordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Addresses a single word by Index and sends BitIndex and BitValue instead of NumVar and
        ''' an array. Both are plain UInt16 values with no range check on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteVarWordBit-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteVarWordBit(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal BitIndex As UInt16, ByVal BitValue As UInt16, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            ' Five scalar inputs in declaration order; the request carries no array element at
            ' all.
            Dim results() As Object = Me.Invoke("WriteVarWordBit", New Object() {Code, Process, Index, BitIndex, BitValue})
            ' As with the other writes, the reply holds retval, ErrClass and ErrNum only, at
            ' indexes 0 to 2.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UInt16)
        End Function
        
        Public Overloads Sub WriteVarWordBitAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal BitIndex As UInt16, ByVal BitValue As UInt16)
            ' Forwards with a Nothing user state.
            Me.WriteVarWordBitAsync(Code, Process, Index, BitIndex, BitValue, Nothing)
        End Sub
        
        Public Overloads Sub WriteVarWordBitAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal BitIndex As UInt16, ByVal BitValue As UInt16, ByVal userState As Object)
            If (Me.WriteVarWordBitOperationCompleted Is Nothing) Then
                Me.WriteVarWordBitOperationCompleted = AddressOf Me.OnWriteVarWordBitOperationCompleted
            End If
            ' The completion event receives the same three-value Results layout as the blocking
            ' call.
            Me.InvokeAsync("WriteVarWordBit", New Object() {Code, Process, Index, BitIndex, BitValue}, Me.WriteVarWordBitOperationCompleted, userState)
        End Sub
        
        Private Sub OnWriteVarWordBitOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteVarWordBitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WriteVarWordBitCompleted(Me, New WriteVarWordBitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Double counterpart of WriteVarWord. The item elements carry Double values, and the
        ''' wrapper follows the same nil rule for a Nothing array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteVarDouble-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteVarDouble(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal NumVar As UInt16, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal Value() As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            ' Same five-input layout as WriteVarWord, with Value as a Double array.
            Dim results() As Object = Me.Invoke("WriteVarDouble", New Object() {Code, Process, Index, NumVar, Value})
            ' Indexes 1 and 2 hold the error fields because no array comes back.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UInt16)
        End Function
        
        Public Overloads Sub WriteVarDoubleAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal NumVar As UInt16, ByVal Value() As Double)
            ' Forwards with a Nothing user state.
            Me.WriteVarDoubleAsync(Code, Process, Index, NumVar, Value, Nothing)
        End Sub
        
        Public Overloads Sub WriteVarDoubleAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal NumVar As UInt16, ByVal Value() As Double, ByVal userState As Object)
            If (Me.WriteVarDoubleOperationCompleted Is Nothing) Then
                Me.WriteVarDoubleOperationCompleted = AddressOf Me.OnWriteVarDoubleOperationCompleted
            End If
            ' Uses its own cached delegate field, separate from the other write operations.
            Me.InvokeAsync("WriteVarDouble", New Object() {Code, Process, Index, NumVar, Value}, Me.WriteVarDoubleOperationCompleted, userState)
        End Sub
        
        Private Sub OnWriteVarDoubleOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteVarDoubleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WriteVarDoubleCompleted(Me, New WriteVarDoubleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Text is a single nullable string element rather than an item array. A nil Text in the
        ''' reply arrives as Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadVarText-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadVarText(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal Size As UInt16, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef Text As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            ' Size is the only length sent. It is passed as given, and the returned string's
            ' length is not compared with it.
            Dim results() As Object = Me.Invoke("ReadVarText", New Object() {Code, Process, Index, Size})
            ' Text takes index 1, the slot that array-valued reads use for Value, so the error
            ' fields stay at 2 and 3.
            Text = CType(results(1),String)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UInt16)
        End Function
        
        Public Overloads Sub ReadVarTextAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal Size As UInt16)
            ' Forwards with a Nothing user state.
            Me.ReadVarTextAsync(Code, Process, Index, Size, Nothing)
        End Sub
        
        Public Overloads Sub ReadVarTextAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal Size As UInt16, ByVal userState As Object)
            If (Me.ReadVarTextOperationCompleted Is Nothing) Then
                Me.ReadVarTextOperationCompleted = AddressOf Me.OnReadVarTextOperationCompleted
            End If
            ' Only the four inputs go into the request; Text is an output of this operation and is
            ' not sent.
            Me.InvokeAsync("ReadVarText", New Object() {Code, Process, Index, Size}, Me.ReadVarTextOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadVarTextOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadVarTextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadVarTextCompleted(Me, New ReadVarTextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Len and Text as separate inputs. A Nothing Text is sent as a nil element because
        ''' of IsNullable True.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteVarText-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteVarText(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal Len As UInt16, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Text As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            ' Len is sent as given and is not derived from Text.Length, so the two can disagree.
            Dim results() As Object = Me.Invoke("WriteVarText", New Object() {Code, Process, Index, Len, Text})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UInt16)
        End Function
        
        Public Overloads Sub WriteVarTextAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal Len As UInt16, ByVal Text As String)
            ' Forwards with a Nothing user state.
            Me.WriteVarTextAsync(Code, Process, Index, Len, Text, Nothing)
        End Sub
        
        Public Overloads Sub WriteVarTextAsync(ByVal Code As UInt16, ByVal Process As UInt16, ByVal Index As UInt16, ByVal Len As UInt16, ByVal Text As String, ByVal userState As Object)
            If (Me.WriteVarTextOperationCompleted Is Nothing) Then
                Me.WriteVarTextOperationCompleted = AddressOf Me.OnWriteVarTextOperationCompleted
            End If
            ' The request array order matches the blocking WriteVarText call: Code, Process,
            ' Index, Len, Text.
            Me.InvokeAsync("WriteVarText", New Object() {Code, Process, Index, Len, Text}, Me.WriteVarTextOperationCompleted, userState)
        End Sub
        
        Private Sub OnWriteVarTextOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteVarTextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WriteVarTextCompleted(Me, New WriteVarTextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Named reads identify a variable by the pVarName string plus up to three indexes instead
        ''' of a Code. Index1 is unsigned, while Index2 and Index3 are signed Short, so only the
        ''' last two can carry negative values. The values come back as an Integer array, not
        ''' Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadNamedVarBool-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadNamedVarBool(ByVal Process As UInt16, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Value() As Integer, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            ' Input order is Process, pVarName, NumVar, Index1, Index2, Index3. This differs from
            ' the Code-based methods, so arrays must not be copied between the two families.
            Dim results() As Object = Me.Invoke("ReadNamedVarBool", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3})
            ' An Integer array at index 1. A nil reply makes Value Nothing.
            Value = CType(results(1),Integer())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UInt16)
        End Function
        
        Public Overloads Sub ReadNamedVarBoolAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short)
            ' Forwards with a Nothing user state.
            Me.ReadNamedVarBoolAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Nothing)
        End Sub
        
        Public Overloads Sub ReadNamedVarBoolAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, ByVal userState As Object)
            If (Me.ReadNamedVarBoolOperationCompleted Is Nothing) Then
                Me.ReadNamedVarBoolOperationCompleted = AddressOf Me.OnReadNamedVarBoolOperationCompleted
            End If
            ' The async request uses the same six inputs in the same order as the blocking call.
            Me.InvokeAsync("ReadNamedVarBool", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3}, Me.ReadNamedVarBoolOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadNamedVarBoolOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadNamedVarBoolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadNamedVarBoolCompleted(Me, New ReadNamedVarBoolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataType base64Binary makes Value a single element of base64 text rather than a list of
        ''' item elements. Here the XML serializer decodes it straight into a Byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadNamedVarByte-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadNamedVarByte(ByVal Process As UInt16, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef Value() As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            ' Same six named-read inputs as ReadNamedVarBool.
            Dim results() As Object = Me.Invoke("ReadNamedVarByte", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3})
            ' The decoded Byte array at index 1; it is Nothing if the reply element is nil.
            Value = CType(results(1),Byte())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UInt16)
        End Function
        
        Public Overloads Sub ReadNamedVarByteAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short)
            ' Forwards with a Nothing user state.
            Me.ReadNamedVarByteAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Nothing)
        End Sub
        
        Public Overloads Sub ReadNamedVarByteAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, ByVal userState As Object)
            If (Me.ReadNamedVarByteOperationCompleted Is Nothing) Then
                Me.ReadNamedVarByteOperationCompleted = AddressOf Me.OnReadNamedVarByteOperationCompleted
            End If
            ' Completion goes through OnReadNamedVarByteOperationCompleted, which is cached on
            ' first use.
            Me.InvokeAsync("ReadNamedVarByte", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3}, Me.ReadNamedVarByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadNamedVarByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadNamedVarByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadNamedVarByteCompleted(Me, New ReadNamedVarByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same named-read shape, with Value returned as signed 16-bit Short items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadNamedVarShort-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadNamedVarShort(ByVal Process As UInt16, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Value() As Short, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            Dim results() As Object = Me.Invoke("ReadNamedVarShort", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3})
            ' CType to Short(). A nil array in the reply gives Nothing.
            Value = CType(results(1),Short())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UInt16)
        End Function
        
        Public Overloads Sub ReadNamedVarShortAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short)
            ' Forwards with a Nothing user state.
            Me.ReadNamedVarShortAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Nothing)
        End Sub
        
        Public Overloads Sub ReadNamedVarShortAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, ByVal userState As Object)
            If (Me.ReadNamedVarShortOperationCompleted Is Nothing) Then
                Me.ReadNamedVarShortOperationCompleted = AddressOf Me.OnReadNamedVarShortOperationCompleted
            End If
            ' The request matches the blocking ReadNamedVarShort layout.
            Me.InvokeAsync("ReadNamedVarShort", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3}, Me.ReadNamedVarShortOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadNamedVarShortOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadNamedVarShortCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadNamedVarShortCompleted(Me, New ReadNamedVarShortCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same named-read shape, with Value returned as unsigned 16-bit UInt16 items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadNamedVarWord-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadNamedVarWord(ByVal Process As UInt16, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Value() As UInt16, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            Dim results() As Object = Me.Invoke("ReadNamedVarWord", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3})
            ' CType to UInt16(). A nil array in the reply gives Nothing.
            Value = CType(results(1),UInt16())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UInt16)
        End Function
        
        Public Overloads Sub ReadNamedVarWordAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short)
            ' Forwards with a Nothing user state.
            Me.ReadNamedVarWordAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Nothing)
        End Sub
        
        Public Overloads Sub ReadNamedVarWordAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, ByVal userState As Object)
            If (Me.ReadNamedVarWordOperationCompleted Is Nothing) Then
                Me.ReadNamedVarWordOperationCompleted = AddressOf Me.OnReadNamedVarWordOperationCompleted
            End If
            ' The request matches the blocking ReadNamedVarWord layout.
            Me.InvokeAsync("ReadNamedVarWord", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3}, Me.ReadNamedVarWordOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadNamedVarWordOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadNamedVarWordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadNamedVarWordCompleted(Me, New ReadNamedVarWordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same named-read shape, with Value returned as 64-bit Long items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadNamedVarLong-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadNamedVarLong(ByVal Process As UInt16, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Value() As Long, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            Dim results() As Object = Me.Invoke("ReadNamedVarLong", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3})
            ' CType to Long(). A nil array in the reply gives Nothing.
            Value = CType(results(1),Long())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UInt16)
        End Function
        
        Public Overloads Sub ReadNamedVarLongAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short)
            ' Forwards with a Nothing user state.
            Me.ReadNamedVarLongAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Nothing)
        End Sub
        
        Public Overloads Sub ReadNamedVarLongAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, ByVal userState As Object)
            If (Me.ReadNamedVarLongOperationCompleted Is Nothing) Then
                Me.ReadNamedVarLongOperationCompleted = AddressOf Me.OnReadNamedVarLongOperationCompleted
            End If
            ' The request matches the blocking ReadNamedVarLong layout.
            Me.InvokeAsync("ReadNamedVarLong", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3}, Me.ReadNamedVarLongOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadNamedVarLongOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadNamedVarLongCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadNamedVarLongCompleted(Me, New ReadNamedVarLongCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same named-read shape, with Value returned as unsigned 64-bit ULong items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadNamedVarDword-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadNamedVarDword(ByVal Process As UInt16, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Value() As ULong, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UInt16
            Dim results() As Object = Me.Invoke("ReadNamedVarDword", New Object() {Process, pVarName, NumVar, Index1, Index2, Index3})
            ' CType to ULong(). A nil array in the reply gives Nothing.
            Value = CType(results(1),ULong())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The status code is returned last, after Value and both error fields have been set.
            Return CType(results(0),UInt16)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state to the overload that also takes userState.
        ''' </summary>
        Public Overloads Sub ReadNamedVarDwordAsync(ByVal Process As UInt16, ByVal pVarName As String, ByVal NumVar As UInt16, ByVal Index1 As UInt16, ByVal Index2 As Short, ByVal Index3 As Short)
            Me.ReadNamedVarDwordAsync(Process, pVarName, NumVar, Index1, Index2, Index3, Nothing)
        End Sub
        
    End Class
    
End Namespace
