' Client methods that call the urn:OPENcontrol SOAP service for marker info, part programs,
' log-file records, remap definitions, servo parameters, CNC registry values, security data,
' network settings and process input. Each blocking method hands its inputs to the inherited
' Invoke, which returns an object array with the retval status at index 0 and the ByRef outputs
' after it in signature order. The method copies those values back into its ByRef arguments. Each
' Async overload creates its completion delegate on first use and passes it to InvokeAsync. That
' delegate's handler turns the reply into an operation-specific event args object and raises the
' operation's event.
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
        ''' Completion callback for asynchronous LoadPTech calls. InvokeAsync runs it once the
        ''' reply, a failure or a cancellation is in, and arg carries an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnLoadPTechOperationCompleted(ByVal arg As Object)
            ' LoadPTechCompletedEvent is the delegate field VB keeps behind the LoadPTechCompleted
            ' event. It is Nothing while no handler is attached, and then the outcome is dropped
            ' without building an args object. Is binds tighter than Not, so Not negates the whole
            ' test.
            If (Not (Me.LoadPTechCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class passing InvokeCompletedEventArgs; any other
                ' argument type would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. Handlers should
                ' check Error and Cancelled before using the results.
                RaiseEvent LoadPTechCompleted(Me, New LoadPTechCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request is a GetMarkerInfo element in
        ''' urn:OPENcontrol holding Process and Request, and the reply is a GetMarkerInfo-R element.
        ''' The empty first argument sends an empty SOAPAction, and the status travels as the retval
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetMarkerInfo-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMarkerInfo(ByVal Process As UShort, ByVal Request As Byte, ByRef MarkerInfo As MARKERINFO, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Invoke serializes the two inputs and blocks until the reply is parsed. It returns
            ' index 0 retval, 1 MarkerInfo, 2 ErrClass and 3 ErrNum. A SOAP fault or transport
            ' failure throws from here, before any ByRef argument is assigned.
            Dim results() As Object = Me.Invoke("GetMarkerInfo", New Object() {Process, Request})
            ' These indexes must follow the ByRef parameter order in the signature. Reordering the
            ' parameters without changing the indexes would put reply values into the wrong
            ' arguments.
            MarkerInfo = CType(results(1),MARKERINFO)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The status is returned only after every ByRef output is assigned, so callers see
            ' MarkerInfo and the error codes even when the status reports a failure.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state. With Nothing as userState, a handler cannot tell
        ''' overlapping calls apart.
        ''' </summary>
        Public Overloads Sub GetMarkerInfoAsync(ByVal Process As UShort, ByVal Request As Byte)
            Me.GetMarkerInfoAsync(Process, Request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GetMarkerInfo without blocking, so outputs arrive only through
        ''' GetMarkerInfoCompleted. A non-Nothing userState must be unique among this client's calls
        ''' still pending, or the base class rejects it.
        ''' </summary>
        Public Overloads Sub GetMarkerInfoAsync(ByVal Process As UShort, ByVal Request As Byte, ByVal userState As Object)
            ' The delegate is created once and reused by later calls of this operation, so every
            ' concurrent GetMarkerInfo call shares this one field.
            If (Me.GetMarkerInfoOperationCompleted Is Nothing) Then
                Me.GetMarkerInfoOperationCompleted = AddressOf Me.OnGetMarkerInfoOperationCompleted
            End If
            ' Only the two inputs are sent. The ByRef outputs of the blocking form have no
            ' counterpart in this call.
            Me.InvokeAsync("GetMarkerInfo", New Object() {Process, Request}, Me.GetMarkerInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetMarkerInfoCompleted with the reply array. Nothing is raised when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetMarkerInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMarkerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The same results array that the blocking form indexes is handed to the args
                ' object, together with Error, Cancelled and UserState.
                RaiseEvent GetMarkerInfoCompleted(Me, New GetMarkerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for ManagePartProgram. PPPath is IsNullable, so a Nothing path
        ''' is sent as an explicit nil element instead of being left out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ManagePartProgram-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ManagePartProgram(ByVal Process As UShort, ByVal Mode As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PPPath As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef ErrString() As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reply layout: 0 retval, 1 ErrString, 2 ErrClass, 3 ErrNum. Process, Mode and PPPath
            ' go out in that order.
            Dim results() As Object = Me.Invoke("ManagePartProgram", New Object() {Process, Mode, PPPath})
            ' ErrString comes back as base64 and the serializer decodes it into raw bytes. Turning
            ' it into text is up to the caller, and it can be Nothing because the element is
            ' nullable.
            ErrString = CType(results(1),Byte())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state, so the completed event cannot separate overlapping calls.
        ''' </summary>
        Public Overloads Sub ManagePartProgramAsync(ByVal Process As UShort, ByVal Mode As UShort, ByVal PPPath As String)
            Me.ManagePartProgramAsync(Process, Mode, PPPath, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking ManagePartProgram. ErrString and the error codes reach the caller only
        ''' through ManagePartProgramCompleted.
        ''' </summary>
        Public Overloads Sub ManagePartProgramAsync(ByVal Process As UShort, ByVal Mode As UShort, ByVal PPPath As String, ByVal userState As Object)
            ' The delegate is created lazily and shared by every later call of this operation.
            If (Me.ManagePartProgramOperationCompleted Is Nothing) Then
                Me.ManagePartProgramOperationCompleted = AddressOf Me.OnManagePartProgramOperationCompleted
            End If
            Me.InvokeAsync("ManagePartProgram", New Object() {Process, Mode, PPPath}, Me.ManagePartProgramOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ManagePartProgramCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnManagePartProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.ManagePartProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ManagePartProgramCompleted(Me, New ManagePartProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Record is sent as base64Binary and may be Nothing. RecordLen travels as its own element,
        ''' and nothing here compares it with Record.Length, so both reach the service as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSWriteRecord-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSWriteRecord(ByVal FileID As UShort, ByVal Transaction As UShort, ByVal RecordLen As UInteger, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByVal Record() As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' A write reply holds only status data: 0 retval, 1 ErrClass, 2 ErrNum. The error-code
            ' indexes are therefore lower than in methods that return a payload.
            Dim results() As Object = Me.Invoke("LogFSWriteRecord", New Object() {FileID, Transaction, RecordLen, Record})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state; it forwards Record as the same array reference.
        ''' </summary>
        Public Overloads Sub LogFSWriteRecordAsync(ByVal FileID As UShort, ByVal Transaction As UShort, ByVal RecordLen As UInteger, ByVal Record() As Byte)
            Me.LogFSWriteRecordAsync(FileID, Transaction, RecordLen, Record, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking LogFSWriteRecord. The Record array is serialized when the request is sent,
        ''' so changing it before the call completes can affect what is sent.
        ''' </summary>
        Public Overloads Sub LogFSWriteRecordAsync(ByVal FileID As UShort, ByVal Transaction As UShort, ByVal RecordLen As UInteger, ByVal Record() As Byte, ByVal userState As Object)
            ' The completion delegate is created on first use and reused afterwards.
            If (Me.LogFSWriteRecordOperationCompleted Is Nothing) Then
                Me.LogFSWriteRecordOperationCompleted = AddressOf Me.OnLogFSWriteRecordOperationCompleted
            End If
            Me.InvokeAsync("LogFSWriteRecord", New Object() {FileID, Transaction, RecordLen, Record}, Me.LogFSWriteRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LogFSWriteRecordCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnLogFSWriteRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSWriteRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSWriteRecordCompleted(Me, New LogFSWriteRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for LogFSReadRecord. Record is declared base64Binary and
        ''' nullable for the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSReadRecord-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSReadRecord(ByVal FileID As UShort, ByVal Transaction As UShort, ByVal RecordLen As UInteger, ByRef DataSize As UInteger, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef Record() As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only FileID, Transaction and RecordLen are sent, and whatever Record held on entry
            ' is replaced. Reply layout: 0 retval, 1 DataSize, 2 Record, 3 ErrClass, 4 ErrNum.
            Dim results() As Object = Me.Invoke("LogFSReadRecord", New Object() {FileID, Transaction, RecordLen})
            ' DataSize is a separate reply element from Record, so the byte count and the array's
            ' length are two reported values.
            DataSize = CType(results(1),UInteger)
            ' Record is nullable and can come back as Nothing, so check it before use.
            Record = CType(results(2),Byte())
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state for the read.
        ''' </summary>
        Public Overloads Sub LogFSReadRecordAsync(ByVal FileID As UShort, ByVal Transaction As UShort, ByVal RecordLen As UInteger)
            Me.LogFSReadRecordAsync(FileID, Transaction, RecordLen, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking LogFSReadRecord. DataSize and Record reach the caller only through
        ''' LogFSReadRecordCompleted.
        ''' </summary>
        Public Overloads Sub LogFSReadRecordAsync(ByVal FileID As UShort, ByVal Transaction As UShort, ByVal RecordLen As UInteger, ByVal userState As Object)
            If (Me.LogFSReadRecordOperationCompleted Is Nothing) Then
                Me.LogFSReadRecordOperationCompleted = AddressOf Me.OnLogFSReadRecordOperationCompleted
            End If
            Me.InvokeAsync("LogFSReadRecord", New Object() {FileID, Transaction, RecordLen}, Me.LogFSReadRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LogFSReadRecordCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnLogFSReadRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSReadRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSReadRecordCompleted(Me, New LogFSReadRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Array is serialized as a wrapper element whose entries are named item. The wrapper may
        ''' be nil, but the item entries are marked non-nullable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadRemapDefinitions-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadRemapDefinitions(ByVal ArraySize As Integer, ByVal Type As Integer, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Array() As REMAPDEF, ByRef DefinitionsCnt As Integer, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only ArraySize and Type are sent, and the incoming Array is ignored. Reply layout: 0
            ' retval, 1 Array, 2 DefinitionsCnt, 3 ErrClass, 4 ErrNum.
            Dim results() As Object = Me.Invoke("ReadRemapDefinitions", New Object() {ArraySize, Type})
            ' The deserialized REMAPDEF array replaces the caller's reference and may be Nothing,
            ' since the wrapper is nullable.
            Array = CType(results(1),REMAPDEF())
            ' DefinitionsCnt comes from its own reply element. It is reported separately from
            ' Array's length, so code should not treat the two as one value without checking.
            DefinitionsCnt = CType(results(2),Integer)
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Overloads Sub ReadRemapDefinitionsAsync(ByVal ArraySize As Integer, ByVal Type As Integer)
            Me.ReadRemapDefinitionsAsync(ArraySize, Type, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking ReadRemapDefinitions. The array and count arrive through
        ''' ReadRemapDefinitionsCompleted.
        ''' </summary>
        Public Overloads Sub ReadRemapDefinitionsAsync(ByVal ArraySize As Integer, ByVal Type As Integer, ByVal userState As Object)
            If (Me.ReadRemapDefinitionsOperationCompleted Is Nothing) Then
                Me.ReadRemapDefinitionsOperationCompleted = AddressOf Me.OnReadRemapDefinitionsOperationCompleted
            End If
            Me.InvokeAsync("ReadRemapDefinitions", New Object() {ArraySize, Type}, Me.ReadRemapDefinitionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReadRemapDefinitionsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnReadRemapDefinitionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadRemapDefinitionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadRemapDefinitionsCompleted(Me, New ReadRemapDefinitionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The REMAPDEF array is written as item entries inside a nullable wrapper. ArraySize, Type
        ''' and Mode travel as separate elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteRemapDefinitions-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteRemapDefinitions(ByVal ArraySize As Integer, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal Array() As REMAPDEF, ByVal Type As Integer, ByVal Mode As Integer, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The inputs are placed in signature order, with Array second, because the serializer
            ' matches them to parameters by position. ArraySize is sent as given and is not
            ' derived from Array.Length.
            Dim results() As Object = Me.Invoke("WriteRemapDefinitions", New Object() {ArraySize, Array, Type, Mode})
            ' A write reply holds only 0 retval, 1 ErrClass and 2 ErrNum.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Overloads Sub WriteRemapDefinitionsAsync(ByVal ArraySize As Integer, ByVal Array() As REMAPDEF, ByVal Type As Integer, ByVal Mode As Integer)
            Me.WriteRemapDefinitionsAsync(ArraySize, Array, Type, Mode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking WriteRemapDefinitions. The array reference is serialized when the request
        ''' is sent.
        ''' </summary>
        Public Overloads Sub WriteRemapDefinitionsAsync(ByVal ArraySize As Integer, ByVal Array() As REMAPDEF, ByVal Type As Integer, ByVal Mode As Integer, ByVal userState As Object)
            If (Me.WriteRemapDefinitionsOperationCompleted Is Nothing) Then
                Me.WriteRemapDefinitionsOperationCompleted = AddressOf Me.OnWriteRemapDefinitionsOperationCompleted
            End If
            Me.InvokeAsync("WriteRemapDefinitions", New Object() {ArraySize, Array, Type, Mode}, Me.WriteRemapDefinitionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises WriteRemapDefinitionsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnWriteRemapDefinitionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteRemapDefinitionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WriteRemapDefinitionsCompleted(Me, New WriteRemapDefinitionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for GetServoPar. AxisId and ParId select what is read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetServoPar-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServoPar(ByVal AxisId As UShort, ByVal ParId As UShort, ByRef Value As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reply layout: 0 retval, 1 Value, 2 ErrClass, 3 ErrNum.
            Dim results() As Object = Me.Invoke("GetServoPar", New Object() {AxisId, ParId})
            ' Value is assigned from the reply on every successful Invoke, including when the
            ' status reports an error. Judge it by the status and error codes, not by whether it
            ' changed.
            Value = CType(results(1),Double)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Overloads Sub GetServoParAsync(ByVal AxisId As UShort, ByVal ParId As UShort)
            Me.GetServoParAsync(AxisId, ParId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking GetServoPar. The read Value reaches the caller through
        ''' GetServoParCompleted.
        ''' </summary>
        Public Overloads Sub GetServoParAsync(ByVal AxisId As UShort, ByVal ParId As UShort, ByVal userState As Object)
            If (Me.GetServoParOperationCompleted Is Nothing) Then
                Me.GetServoParOperationCompleted = AddressOf Me.OnGetServoParOperationCompleted
            End If
            Me.InvokeAsync("GetServoPar", New Object() {AxisId, ParId}, Me.GetServoParOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetServoParCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetServoParOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServoParCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetServoParCompleted(Me, New GetServoParCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for SetServoPar. Here Value is an input Double rather than an
        ''' output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetServoPar-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetServoPar(ByVal AxisId As UShort, ByVal ParId As UShort, ByVal Value As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' AxisId, ParId and Value go out in order, and the reply holds only 0 retval, 1
            ' ErrClass, 2 ErrNum.
            Dim results() As Object = Me.Invoke("SetServoPar", New Object() {AxisId, ParId, Value})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Overloads Sub SetServoParAsync(ByVal AxisId As UShort, ByVal ParId As UShort, ByVal Value As Double)
            Me.SetServoParAsync(AxisId, ParId, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking SetServoPar. Success is known only from the status in SetServoParCompleted.
        ''' </summary>
        Public Overloads Sub SetServoParAsync(ByVal AxisId As UShort, ByVal ParId As UShort, ByVal Value As Double, ByVal userState As Object)
            If (Me.SetServoParOperationCompleted Is Nothing) Then
                Me.SetServoParOperationCompleted = AddressOf Me.OnSetServoParOperationCompleted
            End If
            Me.InvokeAsync("SetServoPar", New Object() {AxisId, ParId, Value}, Me.SetServoParOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetServoParCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSetServoParOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetServoParCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetServoParCompleted(Me, New SetServoParCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Key and SubKey are nullable strings, so Nothing is sent as nil. ValueLen is ByRef and
        ''' travels both ways, while Value is returned as base64 bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetCNCRegKey-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCNCRegKey(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Key As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal SubKey As String, ByRef ValueLen As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef Value() As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' ValueLen's incoming value is sent, then results(1) overwrites it; passing 64, for
            ' example, sends 64 and leaves the argument holding the reply's ValueLen. Reply
            ' layout: 0 retval, 1 ValueLen, 2 Value, 3 ErrClass, 4 ErrNum.
            Dim results() As Object = Me.Invoke("GetCNCRegKey", New Object() {Key, SubKey, ValueLen})
            ValueLen = CType(results(1),Integer)
            ' Value holds raw bytes decoded from base64 and may be Nothing.
            Value = CType(results(2),Byte())
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' In the Async forms ValueLen is ByVal, so the length the service returns is visible only
        ''' through GetCNCRegKeyCompleted.
        ''' </summary>
        Public Overloads Sub GetCNCRegKeyAsync(ByVal Key As String, ByVal SubKey As String, ByVal ValueLen As Integer)
            Me.GetCNCRegKeyAsync(Key, SubKey, ValueLen, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking GetCNCRegKey, sending Key, SubKey and ValueLen in signature order.
        ''' </summary>
        Public Overloads Sub GetCNCRegKeyAsync(ByVal Key As String, ByVal SubKey As String, ByVal ValueLen As Integer, ByVal userState As Object)
            If (Me.GetCNCRegKeyOperationCompleted Is Nothing) Then
                Me.GetCNCRegKeyOperationCompleted = AddressOf Me.OnGetCNCRegKeyOperationCompleted
            End If
            Me.InvokeAsync("GetCNCRegKey", New Object() {Key, SubKey, ValueLen}, Me.GetCNCRegKeyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetCNCRegKeyCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetCNCRegKeyOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCNCRegKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCNCRegKeyCompleted(Me, New GetCNCRegKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetSecurityData takes no inputs. Data, ErrClass and ErrNum are outputs only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetSecurityData-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSecurityData(ByRef Data As SECURDATA, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' New Object(-1) {} has upper bound -1, so it is an empty array and the request
            ' element has no children. Reply layout: 0 retval, 1 Data, 2 ErrClass, 3 ErrNum.
            Dim results() As Object = Me.Invoke("GetSecurityData", New Object(-1) {})
            ' The deserialized SECURDATA replaces whatever the caller passed in Data.
            Data = CType(results(1),SECURDATA)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Overloads Sub GetSecurityDataAsync()
            Me.GetSecurityDataAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking GetSecurityData. The returned SECURDATA reaches the caller through
        ''' GetSecurityDataCompleted.
        ''' </summary>
        Public Overloads Sub GetSecurityDataAsync(ByVal userState As Object)
            If (Me.GetSecurityDataOperationCompleted Is Nothing) Then
                Me.GetSecurityDataOperationCompleted = AddressOf Me.OnGetSecurityDataOperationCompleted
            End If
            ' Uses the same empty input array as the blocking form.
            Me.InvokeAsync("GetSecurityData", New Object(-1) {}, Me.GetSecurityDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSecurityDataCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetSecurityDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSecurityDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSecurityDataCompleted(Me, New GetSecurityDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for SetSecurityData. Data is sent as a serialized SECURDATA
        ''' along with the Boolean Flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetSecurityData-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSecurityData(ByVal Data As SECURDATA, ByVal Flag As Boolean, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Data and Flag are serialized in that order, and the reply holds only 0 retval, 1
            ' ErrClass, 2 ErrNum.
            Dim results() As Object = Me.Invoke("SetSecurityData", New Object() {Data, Flag})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Overloads Sub SetSecurityDataAsync(ByVal Data As SECURDATA, ByVal Flag As Boolean)
            Me.SetSecurityDataAsync(Data, Flag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking SetSecurityData. The outcome arrives through SetSecurityDataCompleted.
        ''' </summary>
        Public Overloads Sub SetSecurityDataAsync(ByVal Data As SECURDATA, ByVal Flag As Boolean, ByVal userState As Object)
            If (Me.SetSecurityDataOperationCompleted Is Nothing) Then
                Me.SetSecurityDataOperationCompleted = AddressOf Me.OnSetSecurityDataOperationCompleted
            End If
            Me.InvokeAsync("SetSecurityData", New Object() {Data, Flag}, Me.SetSecurityDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetSecurityDataCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSetSecurityDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetSecurityDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSecurityDataCompleted(Me, New SetSecurityDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All six strings are IsNullable, so any left as Nothing is sent as an explicit nil
        ''' element. No format check is made on the client side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetIpAddress-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetIpAddress(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal IpAddress As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal SubNetMask As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal DefaultGateway As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Dns As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Wins As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Net As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The six values go out in signature order. Swapping two entries would send, for
            ' example, the mask under the address element, because the serializer matches by
            ' position.
            Dim results() As Object = Me.Invoke("SetIpAddress", New Object() {IpAddress, SubNetMask, DefaultGateway, Dns, Wins, Net})
            ' The reply holds only 0 retval, 1 ErrClass and 2 ErrNum.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Overload without user state.
        ''' </summary>
        Public Overloads Sub SetIpAddressAsync(ByVal IpAddress As String, ByVal SubNetMask As String, ByVal DefaultGateway As String, ByVal Dns As String, ByVal Wins As String, ByVal Net As String)
            Me.SetIpAddressAsync(IpAddress, SubNetMask, DefaultGateway, Dns, Wins, Net, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking SetIpAddress with the same six inputs in the same order.
        ''' </summary>
        Public Overloads Sub SetIpAddressAsync(ByVal IpAddress As String, ByVal SubNetMask As String, ByVal DefaultGateway As String, ByVal Dns As String, ByVal Wins As String, ByVal Net As String, ByVal userState As Object)
            If (Me.SetIpAddressOperationCompleted Is Nothing) Then
                Me.SetIpAddressOperationCompleted = AddressOf Me.OnSetIpAddressOperationCompleted
            End If
            Me.InvokeAsync("SetIpAddress", New Object() {IpAddress, SubNetMask, DefaultGateway, Dns, Wins, Net}, Me.SetIpAddressOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetIpAddressCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSetIpAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetIpAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetIpAddressCompleted(Me, New SetIpAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for GetProcInInput. Process is the only input, and ProcInfo
        ''' comes back as an INPUTINFO.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetProcInInput-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProcInInput(ByVal Process As UShort, ByRef ProcInfo As INPUTINFO, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reply layout: 0 retval, 1 ProcInfo, 2 ErrClass, 3 ErrNum.
            Dim results() As Object = Me.Invoke("GetProcInInput", New Object() {Process})
            ' ProcInfo is replaced by the deserialized INPUTINFO, whatever the caller passed in.
            ProcInfo = CType(results(1),INPUTINFO)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Starts GetProcInInput without blocking and with no user state, by forwarding to the
        ''' overload that also takes userState.
        ''' </summary>
        Public Overloads Sub GetProcInInputAsync(ByVal Process As UShort)
            Me.GetProcInInputAsync(Process, Nothing)
        End Sub
        
    End Class
    
End Namespace
