Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetNcInfo1-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNcInfo1(ByVal ProcNum As UShort, ByRef GetInfo As GETINFO1DATA, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Invoke finds the call by this name string, which must match the function's own name.
            ' Only the ByVal inputs go into the request. The reply array holds retval at 0 and
            ' then the ByRef outputs in declaration order, so reordering parameters shifts every
            ' index below.
            Dim results() As Object = Me.Invoke("GetNcInfo1", New Object() {ProcNum})
            ' If the response carries no GetInfo element or marks it nil, the cast yields Nothing
            ' without throwing, so callers must test GetInfo before reading its fields.
            GetInfo = CType(results(1),GETINFO1DATA)
            ' VB converts a Nothing in this slot to 0 instead of raising, so a 0 error class alone
            ' does not show the element was sent.
            ErrClass = CType(results(2),UInteger)
            ' ErrNum is read the same way, so a missing element also comes back as 0. If Invoke
            ' throws on a SOAP fault or a transport failure, none of these ByRef assignments run,
            ' and the caller's variables keep whatever they held before the call.
            ErrNum = CType(results(3),UInteger)
            ' The retval element is separate from ErrClass and ErrNum, and all three arrive in the
            ' same round trip. This call blocks the calling thread until the reply or a failure
            ' comes back.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNcInfo1Async(ByVal ProcNum As UShort)
            ' With Nothing as user state, the completed event gives no way to tell this call from
            ' other pending GetNcInfo1 calls.
            Me.GetNcInfo1Async(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNcInfo1Async(ByVal ProcNum As UShort, ByVal userState As Object)
            ' The completion delegate is built once and kept in the field, so later async calls
            ' reuse it instead of creating a new one each time.
            If (Me.GetNcInfo1OperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this proxy instance, so a completion started here
                ' raises the GetNcInfo1Completed event of this same instance.
                Me.GetNcInfo1OperationCompleted = AddressOf Me.OnGetNcInfo1OperationCompleted
            End If
            ' This uses the name and attribute metadata of the blocking GetNcInfo1, so that
            ' function must stay even if only the async form is called. It returns at once, and
            ' results arrive only through GetNcInfo1Completed.
            Me.InvokeAsync("GetNcInfo1", New Object() {ProcNum}, Me.GetNcInfo1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the async call ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnGetNcInfo1OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome is dropped, including any error.
            If (Not (Me.GetNcInfo1CompletedEvent) Is Nothing) Then
                ' The completion callback takes a plain Object, and InvokeAsync hands it an
                ' InvokeCompletedEventArgs, so this cast recovers the outcome fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged. A failed call still
                ' raises this event, so handlers must check Error before using the results.
                RaiseEvent GetNcInfo1Completed(Me, New GetNcInfo1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetNcInfo2-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNcInfo2(ByVal ProcNum As UShort, ByRef GetInfo As GETINFO2DATA, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Same reply layout as GetNcInfo1: retval at 0, GetInfo at 1, error class and number
            ' at 2 and 3.
            Dim results() As Object = Me.Invoke("GetNcInfo2", New Object() {ProcNum})
            ' If the reply carries no GETINFO2DATA element or marks it nil, GetInfo is set to
            ' Nothing, just as in GetNcInfo1.
            GetInfo = CType(results(1),GETINFO2DATA)
            ' Index 2 follows from ErrClass being the second ByRef output. Adding an output
            ' parameter before it would move this read to 3.
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' retval is read from index 0 here, as in every method of this class. No method here
            ' interprets retval, ErrClass or ErrNum, so the caller decides what counts as success.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNcInfo2Async(ByVal ProcNum As UShort)
            ' Forwards with Nothing as user state. The outcome still arrives only through
            ' GetNcInfo2Completed.
            Me.GetNcInfo2Async(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNcInfo2Async(ByVal ProcNum As UShort, ByVal userState As Object)
            ' The callback is cached on first use, as in GetNcInfo1Async.
            If (Me.GetNcInfo2OperationCompleted Is Nothing) Then
                ' Assigned only while the field is still Nothing, so later GetNcInfo2Async calls
                ' reuse this delegate.
                Me.GetNcInfo2OperationCompleted = AddressOf Me.OnGetNcInfo2OperationCompleted
            End If
            ' InvokeAsync captures the SynchronizationContext that is current at this call and
            ' posts the completion through it. In a Windows Forms app started on the UI thread,
            ' the handler therefore runs on that thread.
            Me.InvokeAsync("GetNcInfo2", New Object() {ProcNum}, Me.GetNcInfo2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's untyped completion into the typed GetNcInfo2Completed event.
        ''' Without a handler the outcome is dropped.
        ''' </summary>
        Private Sub OnGetNcInfo2OperationCompleted(ByVal arg As Object)
            ' No handler means the result is discarded.
            If (Not (Me.GetNcInfo2CompletedEvent) Is Nothing) Then
                ' Recovers Results, Error, Cancelled and UserState from the Object the callback
                ' receives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array keeps the layout of the blocking GetNcInfo2: retval first,
                ' then GetInfo, ErrClass and ErrNum.
                RaiseEvent GetNcInfo2Completed(Me, New GetNcInfo2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetToolNames-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetToolNames(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef Tool As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef ProgTool As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Two string outputs come before the error fields, so here they sit at indices 3 and
            ' 4, not 2 and 3.
            Dim results() As Object = Me.Invoke("GetToolNames", New Object() {ProcNum})
            ' Tool and ProgTool are nillable in the schema, so either one can be Nothing and needs
            ' a check before string operations.
            Tool = CType(results(1),String)
            ' ProgTool reads index 2, right after Tool. Swapping the two ByRef string parameters
            ' in the signature would swap what these two lines read.
            ProgTool = CType(results(2),String)
            ' A Nothing in this slot converts to 0, so a reply without an error class looks the
            ' same as class 0.
            ErrClass = CType(results(3),UInteger)
            ' ErrNum is the last output, so it sits at the highest index, 4.
            ErrNum = CType(results(4),UInteger)
            ' Example: a reply of retval 0, Tool "T1", ProgTool nil, ErrClass 0 and ErrNum 0
            ' leaves the caller with 0, "T1", Nothing, 0 and 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetToolNamesAsync(ByVal ProcNum As UShort)
            ' Passes ProcNum on unchanged and supplies no user state.
            Me.GetToolNamesAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetToolNamesAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' The delegate field starts as Nothing and is filled once, on the first async
            ' GetToolNames call.
            If (Me.GetToolNamesOperationCompleted Is Nothing) Then
                ' Every later GetToolNamesAsync call on this instance reuses this bound handler.
                Me.GetToolNamesOperationCompleted = AddressOf Me.OnGetToolNamesOperationCompleted
            End If
            ' userState is handed back in the completed event args, so it is how a caller matches
            ' overlapping GetToolNames calls.
            Me.InvokeAsync("GetToolNames", New Object() {ProcNum}, Me.GetToolNamesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion, success, failure or cancellation, and raises GetToolNamesCompleted
        ''' only when something listens.
        ''' </summary>
        Private Sub OnGetToolNamesOperationCompleted(ByVal arg As Object)
            ' Not binds more loosely than Is, so this reads as Not (field Is Nothing). The field
            ' is the delegate VB keeps behind the GetToolNamesCompleted event, named with an Event
            ' suffix, and it stays Nothing while no handler is attached.
            If (Not (Me.GetToolNamesCompletedEvent) Is Nothing) Then
                ' The cast matches the InvokeCompletedEventArgs that InvokeAsync passes to its
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Tool and ProgTool reach the handler inside the results array, and either may be
                ' Nothing there just as in the blocking call.
                RaiseEvent GetToolNamesCompleted(Me, New GetToolNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetProcessStatus-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProcessStatus(ByVal ProcNum As UShort, ByRef ProcStat As PROCDATA, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reply layout: retval at 0, ProcStat at 1, error class and number at 2 and 3.
            Dim results() As Object = Me.Invoke("GetProcessStatus", New Object() {ProcNum})
            ' ProcStat is Nothing when the reply holds no status element.
            ProcStat = CType(results(1),PROCDATA)
            ' ErrClass comes right after the single PROCDATA output. It reports on the call and is
            ' read separately from ProcStat.
            ErrClass = CType(results(2),UInteger)
            ' A missing ErrNum element converts to 0 rather than raising.
            ErrNum = CType(results(3),UInteger)
            ' The status code from index 0 is returned as is. ProcStat may still be Nothing,
            ' whatever this value is.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProcessStatusAsync(ByVal ProcNum As UShort)
            ' Convenience form with no user state, so concurrent status requests cannot be told
            ' apart in the completed event.
            Me.GetProcessStatusAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProcessStatusAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' The lazily built delegate is kept in a field so the status poll does not allocate a
            ' new callback on each call.
            If (Me.GetProcessStatusOperationCompleted Is Nothing) Then
                ' Binds the completion to this instance's GetProcessStatusCompleted event.
                Me.GetProcessStatusOperationCompleted = AddressOf Me.OnGetProcessStatusOperationCompleted
            End If
            ' ProcNum is the only value in the request. The method returns at once, and ProcStat
            ' arrives only through the completed event.
            Me.InvokeAsync("GetProcessStatus", New Object() {ProcNum}, Me.GetProcessStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class callback to the typed status event.
        ''' </summary>
        Private Sub OnGetProcessStatusOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the method skips both the cast and the event-args
            ' allocation. RaiseEvent would itself do nothing in that case.
            If (Not (Me.GetProcessStatusCompletedEvent) Is Nothing) Then
                ' The base class supplies an InvokeCompletedEventArgs boxed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled status call still raises this event, with Error or
                ' Cancelled set. Handlers should check those before reading the status.
                RaiseEvent GetProcessStatusCompleted(Me, New GetProcessStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetBlkNum-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBlkNum(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute("GetBlkNum")> ByRef GetBlkNum1 As GETBLKNUMDATA, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reply layout: retval at 0, block data at 1, error class and number at 2 and 3.
            Dim results() As Object = Me.Invoke("GetBlkNum", New Object() {ProcNum})
            ' In VB the function name acts as a local inside its own body, so the parameter cannot
            ' be called GetBlkNum. The XmlElement attribute keeps GetBlkNum as the name on the
            ' wire, and renaming the parameter does not change the message.
            GetBlkNum1 = CType(results(1),GETBLKNUMDATA)
            ' ErrClass follows the single block output, so it is read from index 2.
            ErrClass = CType(results(2),UInteger)
            ' As elsewhere, Nothing in this slot becomes 0.
            ErrNum = CType(results(3),UInteger)
            ' retval, the block data and the error fields are copied out independently. This
            ' method draws no link between them.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBlkNumAsync(ByVal ProcNum As UShort)
            ' Supplies Nothing as user state and forwards ProcNum.
            Me.GetBlkNumAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBlkNumAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' The completion delegate is built only on the first async GetBlkNum call.
            If (Me.GetBlkNumOperationCompleted Is Nothing) Then
                ' The bound handler raises GetBlkNumCompleted on this instance.
                Me.GetBlkNumOperationCompleted = AddressOf Me.OnGetBlkNumOperationCompleted
            End If
            ' The method name string must match the blocking GetBlkNum, whose attribute and
            ' parameter metadata, including the GetBlkNum element name for the output, shape the
            ' reply.
            Me.InvokeAsync("GetBlkNum", New Object() {ProcNum}, Me.GetBlkNumOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of an async GetBlkNum call and forwards it as a typed event.
        ''' </summary>
        Private Sub OnGetBlkNumOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is Nothing until a handler subscribes.
            If (Not (Me.GetBlkNumCompletedEvent) Is Nothing) Then
                ' Unwraps the completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The block data sits at index 1 of the forwarded results, matching the blocking
                ' method.
                RaiseEvent GetBlkNumCompleted(Me, New GetBlkNumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadErrMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadErrMsg(ByVal ProcNum As UShort, ByRef SysErrMsg As ERRMSG, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reply layout: retval at 0, SysErrMsg at 1, error class and number at 2 and 3. The
            ' ErrClass and ErrNum of the call are separate from the message content in SysErrMsg.
            Dim results() As Object = Me.Invoke("ReadErrMsg", New Object() {ProcNum})
            ' SysErrMsg is Nothing when the reply has no ERRMSG element or marks it nil.
            SysErrMsg = CType(results(1),ERRMSG)
            ' This ErrClass describes the ReadErrMsg call itself, not the message being read.
            ErrClass = CType(results(2),UInteger)
            ' ErrNum is the last output, at index 3.
            ErrNum = CType(results(3),UInteger)
            ' Returns retval from index 0 without inspecting it.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadErrMsgAsync(ByVal ProcNum As UShort)
            ' Forwards ProcNum with no user state.
            Me.ReadErrMsgAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadErrMsgAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' Created once, then reused by each later ReadErrMsgAsync call.
            If (Me.ReadErrMsgOperationCompleted Is Nothing) Then
                ' Binds completion to this instance's ReadErrMsgCompleted event.
                Me.ReadErrMsgOperationCompleted = AddressOf Me.OnReadErrMsgOperationCompleted
            End If
            ' InvokeAsync returns at once, and the ERRMSG result comes only through
            ' ReadErrMsgCompleted.
            Me.InvokeAsync("ReadErrMsg", New Object() {ProcNum}, Me.ReadErrMsgOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async ReadErrMsg calls.
        ''' </summary>
        Private Sub OnReadErrMsgOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome, including any transport error, is dropped.
            If (Not (Me.ReadErrMsgCompletedEvent) Is Nothing) Then
                ' The cast matches what InvokeAsync passes to its callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged beside the results array.
                RaiseEvent ReadErrMsgCompleted(Me, New ReadErrMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadPartProgramMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadPartProgramMsg(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef PartProgramMsg As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reply layout: retval at 0, message at 1, error class and number at 2 and 3.
            Dim results() As Object = Me.Invoke("ReadPartProgramMsg", New Object() {ProcNum})
            ' The message element is nillable, so PartProgramMsg can be Nothing as well as empty.
            PartProgramMsg = CType(results(1),String)
            ' ErrClass reports on the call and is separate from the message text.
            ErrClass = CType(results(2),UInteger)
            ' A missing element reads as 0.
            ErrNum = CType(results(3),UInteger)
            ' Returns the service's retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadPartProgramMsgAsync(ByVal ProcNum As UShort)
            ' Forwards with Nothing as user state.
            Me.ReadPartProgramMsgAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadPartProgramMsgAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' The delegate field is filled on the first async call only.
            If (Me.ReadPartProgramMsgOperationCompleted Is Nothing) Then
                ' The handler is bound to this proxy instance.
                Me.ReadPartProgramMsgOperationCompleted = AddressOf Me.OnReadPartProgramMsgOperationCompleted
            End If
            ' ProcNum is the only request value. The message string arrives later in the completed
            ' event's results.
            Me.InvokeAsync("ReadPartProgramMsg", New Object() {ProcNum}, Me.ReadPartProgramMsgOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReadPartProgramMsgCompleted once the async call ends.
        ''' </summary>
        Private Sub OnReadPartProgramMsgOperationCompleted(ByVal arg As Object)
            ' Checks for a subscriber before building any event args.
            If (Not (Me.ReadPartProgramMsgCompletedEvent) Is Nothing) Then
                ' Unwraps the base class completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The message at index 1 of the forwarded results may be Nothing, as in the
                ' blocking call.
                RaiseEvent ReadPartProgramMsgCompleted(Me, New ReadPartProgramMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetGCode-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGCode(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef GCode() As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reply layout: retval at 0, code array at 1, error class and number at 2 and 3.
            Dim results() As Object = Me.Invoke("GetGCode", New Object() {ProcNum})
            ' The array element is nillable, so GCode can be Nothing. Test it before reading
            ' Length or indexing.
            GCode = CType(results(1),UShort())
            ' An empty array element and a nil one differ: the first gives a zero-length array,
            ' the second Nothing.
            ErrClass = CType(results(2),UInteger)
            ' ErrNum follows ErrClass at index 3.
            ErrNum = CType(results(3),UInteger)
            ' retval from index 0, returned unchanged.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetGCodeAsync(ByVal ProcNum As UShort)
            ' No user state is attached to this request.
            Me.GetGCodeAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetGCodeAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' The callback is cached in a field on the first use.
            If (Me.GetGCodeOperationCompleted Is Nothing) Then
                ' The handler is bound to this instance's GetGCodeCompleted event.
                Me.GetGCodeOperationCompleted = AddressOf Me.OnGetGCodeOperationCompleted
            End If
            ' The code array comes back only through the completed event. The blocking GetGCode
            ' supplies the attribute metadata for the array's item elements.
            Me.InvokeAsync("GetGCode", New Object() {ProcNum}, Me.GetGCodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async GetGCode calls.
        ''' </summary>
        Private Sub OnGetGCodeOperationCompleted(ByVal arg As Object)
            ' Nothing in the backing delegate means no handler is attached.
            If (Not (Me.GetGCodeCompletedEvent) Is Nothing) Then
                ' The cast recovers the results array and status flags.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UShort array at index 1 may be Nothing, so handlers should test it before
                ' indexing.
                RaiseEvent GetGCodeCompleted(Me, New GetGCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetMCode-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMCode(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef MCode() As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only ProcNum is sent. Reply slots are retval 0, MCode 1, ErrClass 2 and ErrNum 3.
            Dim results() As Object = Me.Invoke("GetMCode", New Object() {ProcNum})
            ' MCode is nillable like GCode, so it can be Nothing and must be tested before
            ' indexing.
            MCode = CType(results(1),UShort())
            ' Index 2 holds ErrClass, which is read after the array.
            ErrClass = CType(results(2),UInteger)
            ' ErrNum is the last slot.
            ErrNum = CType(results(3),UInteger)
            ' Returns retval without checking it against the error fields.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMCodeAsync(ByVal ProcNum As UShort)
            ' Forwards with no user state.
            Me.GetMCodeAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMCodeAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' Built once per instance, on the first async call.
            If (Me.GetMCodeOperationCompleted Is Nothing) Then
                ' Binds to this instance's GetMCodeCompleted event.
                Me.GetMCodeOperationCompleted = AddressOf Me.OnGetMCodeOperationCompleted
            End If
            ' InvokeAsync looks up the blocking GetMCode by this name for its metadata.
            Me.InvokeAsync("GetMCode", New Object() {ProcNum}, Me.GetMCodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetMCodeCompleted when the async call ends.
        ''' </summary>
        Private Sub OnGetMCodeOperationCompleted(ByVal arg As Object)
            ' Skips everything if no handler subscribed.
            If (Not (Me.GetMCodeCompletedEvent) Is Nothing) Then
                ' Unwraps the completion data passed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with GCode, the MCode array in the forwarded results may be Nothing.
                RaiseEvent GetMCodeCompleted(Me, New GetMCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SkipPProgBlock-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SkipPProgBlock(ByVal ProcNum As UShort, ByVal NumOfBlocks As UInteger, ByVal Direction As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The inputs go into the request in this order, matching the signature. No data comes
            ' back, so the error class and number are at 1 and 2.
            Dim results() As Object = Me.Invoke("SkipPProgBlock", New Object() {ProcNum, NumOfBlocks, Direction})
            ' With no data output, ErrClass moves up to index 1, right after retval.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is at index 2, the last slot.
            ErrNum = CType(results(2),UInteger)
            ' retval from index 0 is returned as is.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SkipPProgBlockAsync(ByVal ProcNum As UShort, ByVal NumOfBlocks As UInteger, ByVal Direction As UShort)
            ' The three inputs are passed straight through. Only the user state defaults to
            ' Nothing.
            Me.SkipPProgBlockAsync(ProcNum, NumOfBlocks, Direction, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SkipPProgBlockAsync(ByVal ProcNum As UShort, ByVal NumOfBlocks As UInteger, ByVal Direction As UShort, ByVal userState As Object)
            ' Cached on the first async SkipPProgBlock call.
            If (Me.SkipPProgBlockOperationCompleted Is Nothing) Then
                ' The bound handler raises SkipPProgBlockCompleted on this instance.
                Me.SkipPProgBlockOperationCompleted = AddressOf Me.OnSkipPProgBlockOperationCompleted
            End If
            ' The input array must keep the same order as in the blocking SkipPProgBlock, or the
            ' values land in the wrong request elements.
            Me.InvokeAsync("SkipPProgBlock", New Object() {ProcNum, NumOfBlocks, Direction}, Me.SkipPProgBlockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async SkipPProgBlock calls.
        ''' </summary>
        Private Sub OnSkipPProgBlockOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event, and any error is dropped with it.
            If (Not (Me.SkipPProgBlockCompletedEvent) Is Nothing) Then
                ' The cast matches the InvokeCompletedEventArgs the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The forwarded results hold only retval and the two error fields.
                RaiseEvent SkipPProgBlockCompleted(Me, New SkipPProgBlockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="Ese-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Ese(ByVal ProcNum As UShort, ByVal BlockNum As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reply layout: retval at 0, error class at 1, error number at 2, with no data output.
            Dim results() As Object = Me.Invoke("Ese", New Object() {ProcNum, BlockNum})
            ' ErrClass is at index 1 because Ese returns no data output.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is at index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EseAsync(ByVal ProcNum As UShort, ByVal BlockNum As UInteger)
            ' Passes both inputs on and adds no user state.
            Me.EseAsync(ProcNum, BlockNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EseAsync(ByVal ProcNum As UShort, ByVal BlockNum As UInteger, ByVal userState As Object)
            ' The delegate is created on the first async Ese call only.
            If (Me.EseOperationCompleted Is Nothing) Then
                ' The handler raises EseCompleted on this instance.
                Me.EseOperationCompleted = AddressOf Me.OnEseOperationCompleted
            End If
            ' ProcNum and BlockNum keep the order of the blocking Ese signature.
            Me.InvokeAsync("Ese", New Object() {ProcNum, BlockNum}, Me.EseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async Ese call ends, and forwards the outcome.
        ''' </summary>
        Private Sub OnEseOperationCompleted(ByVal arg As Object)
            ' The backing delegate stays Nothing until a handler subscribes.
            If (Not (Me.EseCompletedEvent) Is Nothing) Then
                ' Unwraps results and status from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only retval and the two error fields travel in the results.
                RaiseEvent EseCompleted(Me, New EseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="EseEx-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EseEx(ByVal ProcNum As UShort, ByVal Mode As RCMTOMODE, ByVal Mask As UInteger, ByVal BlockNum As UInteger, ByVal LineNum As UInteger, ByVal BrkVal As UInteger, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Label As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The seven inputs are written in signature order. Mode is an enum, which the XML
            ' serializer writes as its member name rather than its number. A Label of Nothing goes
            ' out as nil.
            Dim results() As Object = Me.Invoke("EseEx", New Object() {ProcNum, Mode, Mask, BlockNum, LineNum, BrkVal, Label})
            ' No data output, so the error fields sit at 1 and 2.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum follows ErrClass at index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval from index 0 unchanged.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EseExAsync(ByVal ProcNum As UShort, ByVal Mode As RCMTOMODE, ByVal Mask As UInteger, ByVal BlockNum As UInteger, ByVal LineNum As UInteger, ByVal BrkVal As UInteger, ByVal Label As String)
            ' Forwards all seven inputs in order, adding Nothing as user state.
            Me.EseExAsync(ProcNum, Mode, Mask, BlockNum, LineNum, BrkVal, Label, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EseExAsync(ByVal ProcNum As UShort, ByVal Mode As RCMTOMODE, ByVal Mask As UInteger, ByVal BlockNum As UInteger, ByVal LineNum As UInteger, ByVal BrkVal As UInteger, ByVal Label As String, ByVal userState As Object)
            ' Cached on the first async EseEx call.
            If (Me.EseExOperationCompleted Is Nothing) Then
                ' The handler is bound to this instance's EseExCompleted event.
                Me.EseExOperationCompleted = AddressOf Me.OnEseExOperationCompleted
            End If
            ' This array must list the same seven values in the same order as the blocking EseEx.
            Me.InvokeAsync("EseEx", New Object() {ProcNum, Mode, Mask, BlockNum, LineNum, BrkVal, Label}, Me.EseExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async EseEx calls.
        ''' </summary>
        Private Sub OnEseExOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.EseExCompletedEvent) Is Nothing) Then
                ' Recovers the completion fields from arg.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results hold retval, ErrClass and ErrNum in that order.
                RaiseEvent EseExCompleted(Me, New EseExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="Exe-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Exe(ByVal ProcNum As UShort, ByVal Func As UShort, ByVal Mode As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Func and Mode go into the request after ProcNum, in this order. No data output, so
            ' the error fields are at 1 and 2.
            Dim results() As Object = Me.Invoke("Exe", New Object() {ProcNum, Func, Mode})
            ' Exe returns no data, so ErrClass is at index 1.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is at index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExeAsync(ByVal ProcNum As UShort, ByVal Func As UShort, ByVal Mode As UShort)
            ' Forwards ProcNum, Func and Mode with no user state.
            Me.ExeAsync(ProcNum, Func, Mode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExeAsync(ByVal ProcNum As UShort, ByVal Func As UShort, ByVal Mode As UShort, ByVal userState As Object)
            ' The callback is built only the first time.
            If (Me.ExeOperationCompleted Is Nothing) Then
                ' Binds the completion to ExeCompleted on this instance.
                Me.ExeOperationCompleted = AddressOf Me.OnExeOperationCompleted
            End If
            ' Keep the input order the same as in the blocking Exe.
            Me.InvokeAsync("Exe", New Object() {ProcNum, Func, Mode}, Me.ExeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ExeCompleted once the async Exe call ends.
        ''' </summary>
        Private Sub OnExeOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome is discarded.
            If (Not (Me.ExeCompletedEvent) Is Nothing) Then
                ' The cast matches the base class's completion object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error before reading the results array.
                RaiseEvent ExeCompleted(Me, New ExeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="AxesRef-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AxesRef(ByVal ProcNum As UShort, ByVal NumAx As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal AxisName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' AxisName is nillable, so Nothing is sent as nil rather than as an empty string. No
            ' data output, so the error fields are at 1 and 2.
            Dim results() As Object = Me.Invoke("AxesRef", New Object() {ProcNum, NumAx, AxisName})
            ' ErrClass is at index 1, since AxesRef returns no data.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is at index 2.
            ErrNum = CType(results(2),UInteger)
            ' retval is returned without interpretation.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AxesRefAsync(ByVal ProcNum As UShort, ByVal NumAx As UShort, ByVal AxisName As String)
            ' Forwards the three inputs and no user state.
            Me.AxesRefAsync(ProcNum, NumAx, AxisName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AxesRefAsync(ByVal ProcNum As UShort, ByVal NumAx As UShort, ByVal AxisName As String, ByVal userState As Object)
            ' Created once per instance.
            If (Me.AxesRefOperationCompleted Is Nothing) Then
                ' The handler raises AxesRefCompleted on this instance.
                Me.AxesRefOperationCompleted = AddressOf Me.OnAxesRefOperationCompleted
            End If
            ' NumAx and AxisName follow ProcNum in the same order as in the blocking AxesRef.
            Me.InvokeAsync("AxesRef", New Object() {ProcNum, NumAx, AxisName}, Me.AxesRefOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async AxesRef calls.
        ''' </summary>
        Private Sub OnAxesRefOperationCompleted(ByVal arg As Object)
            ' Nothing in the backing delegate means no handler.
            If (Not (Me.AxesRefCompletedEvent) Is Nothing) Then
                ' Unwraps the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results hold only retval and the error fields.
                RaiseEvent AxesRefCompleted(Me, New AxesRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="DncInit-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DncInit(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' PathName is nillable, so Nothing is sent as nil and an empty string as an empty
            ' element. Reply slots are retval 0, ErrClass 1 and ErrNum 2.
            Dim results() As Object = Me.Invoke("DncInit", New Object() {ProcNum, PathName})
            ' A missing ErrClass element reads as 0.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is at index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DncInitAsync(ByVal ProcNum As UShort, ByVal PathName As String)
            ' Forwards ProcNum and PathName with no user state.
            Me.DncInitAsync(ProcNum, PathName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DncInitAsync(ByVal ProcNum As UShort, ByVal PathName As String, ByVal userState As Object)
            ' Cached on the first async DncInit call.
            If (Me.DncInitOperationCompleted Is Nothing) Then
                ' Binds the completion to DncInitCompleted on this instance.
                Me.DncInitOperationCompleted = AddressOf Me.OnDncInitOperationCompleted
            End If
            ' The proxy keeps no record that DncInit ran. The client enforces no order among the
            ' Dnc calls, so any order they need is up to the caller and the service.
            Me.InvokeAsync("DncInit", New Object() {ProcNum, PathName}, Me.DncInitOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DncInitCompleted when the async call ends.
        ''' </summary>
        Private Sub OnDncInitOperationCompleted(ByVal arg As Object)
            ' Skips the event if no one listens.
            If (Not (Me.DncInitCompletedEvent) Is Nothing) Then
                ' The cast matches what InvokeAsync passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The forwarded results carry retval and the error fields only.
                RaiseEvent DncInitCompleted(Me, New DncInitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="DncData-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DncData(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Data As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The whole Data string is sent as one element in one request. Nothing goes out as
            ' nil.
            Dim results() As Object = Me.Invoke("DncData", New Object() {ProcNum, Data})
            ' ErrClass is at index 1, since DncData returns no data output.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is at index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval unchanged.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DncDataAsync(ByVal ProcNum As UShort, ByVal Data As String)
            ' Forwards with no user state.
            Me.DncDataAsync(ProcNum, Data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DncDataAsync(ByVal ProcNum As UShort, ByVal Data As String, ByVal userState As Object)
            ' The delegate is built on the first async DncData call.
            If (Me.DncDataOperationCompleted Is Nothing) Then
                ' The handler raises DncDataCompleted on this instance.
                Me.DncDataOperationCompleted = AddressOf Me.OnDncDataOperationCompleted
            End If
            ' Several DncDataAsync calls can be pending at once. The client does not order their
            ' arrival, so callers that depend on sequence should wait for each completion or use
            ' the blocking form.
            Me.InvokeAsync("DncData", New Object() {ProcNum, Data}, Me.DncDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async DncData calls.
        ''' </summary>
        Private Sub OnDncDataOperationCompleted(ByVal arg As Object)
            ' With no handler, the outcome is dropped.
            If (Not (Me.DncDataCompletedEvent) Is Nothing) Then
                ' Unwraps the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState identifies which chunk completed when the caller supplied one.
                RaiseEvent DncDataCompleted(Me, New DncDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="DncEof-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DncEof(ByVal ProcNum As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The request carries only ProcNum. Reply slots are retval 0, ErrClass 1 and ErrNum 2.
            Dim results() As Object = Me.Invoke("DncEof", New Object() {ProcNum})
            ' ErrClass at index 1.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum at index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DncEofAsync(ByVal ProcNum As UShort)
            ' Forwards ProcNum with no user state.
            Me.DncEofAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DncEofAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' Cached on the first async DncEof call.
            If (Me.DncEofOperationCompleted Is Nothing) Then
                ' Binds to DncEofCompleted on this instance.
                Me.DncEofOperationCompleted = AddressOf Me.OnDncEofOperationCompleted
            End If
            ' Returns at once, and the outcome arrives through DncEofCompleted.
            Me.InvokeAsync("DncEof", New Object() {ProcNum}, Me.DncEofOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DncEofCompleted when the call ends.
        ''' </summary>
        Private Sub OnDncEofOperationCompleted(ByVal arg As Object)
            ' Skips the event if no handler is attached.
            If (Not (Me.DncEofCompletedEvent) Is Nothing) Then
                ' The cast matches the base class's completion object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results carry retval and the two error fields.
                RaiseEvent DncEofCompleted(Me, New DncEofCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="DncStop-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DncStop(ByVal ProcNum As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only ProcNum is sent. Reply slots are retval 0, ErrClass 1 and ErrNum 2.
            Dim results() As Object = Me.Invoke("DncStop", New Object() {ProcNum})
            ' ErrClass is read from index 1.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is read from index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval without inspecting it.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DncStopAsync(ByVal ProcNum As UShort)
            ' Forwards with no user state.
            Me.DncStopAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DncStopAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' Built once, on the first async DncStop call.
            If (Me.DncStopOperationCompleted Is Nothing) Then
                ' Binds to DncStopCompleted on this instance.
                Me.DncStopOperationCompleted = AddressOf Me.OnDncStopOperationCompleted
            End If
            ' The method returns before the service answers.
            Me.InvokeAsync("DncStop", New Object() {ProcNum}, Me.DncStopOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async DncStop calls.
        ''' </summary>
        Private Sub OnDncStopOperationCompleted(ByVal arg As Object)
            ' Nothing here means no handler is subscribed.
            If (Not (Me.DncStopCompletedEvent) Is Nothing) Then
                ' Unwraps the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results carry retval and the error fields.
                RaiseEvent DncStopCompleted(Me, New DncStopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetAxesInfo3-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAxesInfo3(ByVal AxisId As UShort, ByRef AxesNum As UShort, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef AxOwnerList() As UShort, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef AxNameList() As Byte, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef AxType() As UShort, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef AxInterface() As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' AxesNum is ByRef yet also sent in the request, so the caller's value goes out first
            ' and is then replaced from index 1 of the reply. The request holds AxisId rather than
            ' ProcNum.
            Dim results() As Object = Me.Invoke("GetAxesInfo3", New Object() {AxisId, AxesNum})
            ' If the reply omits AxesNum, the caller's value is replaced by 0, not kept.
            AxesNum = CType(results(1),UShort)
            ' Reply slots are retval 0, AxesNum 1, AxOwnerList 2, AxNameList 3, AxType 4,
            ' AxInterface 5, ErrClass 6 and ErrNum 7. Each array may be Nothing.
            AxOwnerList = CType(results(2),UShort())
            ' AxNameList travels as base64Binary and arrives already decoded to bytes. How names
            ' are laid out in those bytes is not handled here.
            AxNameList = CType(results(3),Byte())
            ' AxType is another UShort array, which may be Nothing if nil.
            AxType = CType(results(4),UShort())
            ' AxInterface is the last data output, at index 5.
            AxInterface = CType(results(5),UShort())
            ' The error fields start at index 6, after the five data outputs.
            ErrClass = CType(results(6),UInteger)
            ' ErrNum is the last slot, at index 7.
            ErrNum = CType(results(7),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAxesInfo3Async(ByVal AxisId As UShort, ByVal AxesNum As UShort)
            ' The async form takes AxesNum ByVal because a ByRef value cannot be written back
            ' after the method has returned. The updated count comes in the completed event's
            ' results.
            Me.GetAxesInfo3Async(AxisId, AxesNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAxesInfo3Async(ByVal AxisId As UShort, ByVal AxesNum As UShort, ByVal userState As Object)
            ' Cached on the first async GetAxesInfo3 call.
            If (Me.GetAxesInfo3OperationCompleted Is Nothing) Then
                ' Binds to GetAxesInfo3Completed on this instance.
                Me.GetAxesInfo3OperationCompleted = AddressOf Me.OnGetAxesInfo3OperationCompleted
            End If
            ' AxisId and AxesNum go out in the same order as in the blocking GetAxesInfo3.
            Me.InvokeAsync("GetAxesInfo3", New Object() {AxisId, AxesNum}, Me.GetAxesInfo3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetAxesInfo3Completed when the call ends.
        ''' </summary>
        Private Sub OnGetAxesInfo3OperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.GetAxesInfo3CompletedEvent) Is Nothing) Then
                ' Unwraps the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The forwarded results use the eight-slot layout of the blocking call.
                RaiseEvent GetAxesInfo3Completed(Me, New GetAxesInfo3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetCodeNumber-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCodeNumber(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef CodeNumber As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef SwVersion As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The empty input array yields a request wrapper with no child elements.
            Dim results() As Object = Me.Invoke("GetCodeNumber", New Object() {})
            ' Both strings are nillable, so either may be Nothing.
            CodeNumber = CType(results(1),String)
            ' SwVersion is at index 2, after CodeNumber.
            SwVersion = CType(results(2),String)
            ' Two string outputs push ErrClass to index 3.
            ErrClass = CType(results(3),UInteger)
            ' ErrNum is at index 4.
            ErrNum = CType(results(4),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCodeNumberAsync()
            ' The no-argument form forwards Nothing as user state.
            Me.GetCodeNumberAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCodeNumberAsync(ByVal userState As Object)
            ' Built on the first async GetCodeNumber call.
            If (Me.GetCodeNumberOperationCompleted Is Nothing) Then
                ' Binds to GetCodeNumberCompleted on this instance.
                Me.GetCodeNumberOperationCompleted = AddressOf Me.OnGetCodeNumberOperationCompleted
            End If
            ' No inputs are sent, and both strings arrive in the completed event's results.
            Me.InvokeAsync("GetCodeNumber", New Object() {}, Me.GetCodeNumberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async GetCodeNumber calls.
        ''' </summary>
        Private Sub OnGetCodeNumberOperationCompleted(ByVal arg As Object)
            ' Skips the event if no handler is subscribed.
            If (Not (Me.GetCodeNumberCompletedEvent) Is Nothing) Then
                ' Unwraps the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Both strings in the forwarded results may be Nothing.
                RaiseEvent GetCodeNumberCompleted(Me, New GetCodeNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetOptions-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOptions(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef [Option]() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef SecurLevel() As Byte, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef SwVersion As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' No inputs. Reply slots are retval 0, Option 1, SecurLevel 2, SwVersion 3, ErrClass 4
            ' and ErrNum 5.
            Dim results() As Object = Me.Invoke("GetOptions", New Object() {})
            ' The brackets let the reserved word Option serve as a parameter name. The bytes come
            ' decoded from base64Binary and may be Nothing when nil.
            [Option] = CType(results(1),Byte())
            ' SecurLevel is also base64Binary decoded to bytes, and is Nothing when nil.
            SecurLevel = CType(results(2),Byte())
            ' SwVersion is nillable and may be Nothing.
            SwVersion = CType(results(3),String)
            ' Three data outputs push ErrClass to index 4.
            ErrClass = CType(results(4),UInteger)
            ' ErrNum is at index 5.
            ErrNum = CType(results(5),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOptionsAsync()
            ' Forwards Nothing as user state.
            Me.GetOptionsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOptionsAsync(ByVal userState As Object)
            ' Created on the first async GetOptions call.
            If (Me.GetOptionsOperationCompleted Is Nothing) Then
                ' Binds to GetOptionsCompleted on this instance.
                Me.GetOptionsOperationCompleted = AddressOf Me.OnGetOptionsOperationCompleted
            End If
            ' Sends an empty request, and the byte arrays arrive in the completed event's results.
            Me.InvokeAsync("GetOptions", New Object() {}, Me.GetOptionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetOptionsCompleted when the call ends.
        ''' </summary>
        Private Sub OnGetOptionsOperationCompleted(ByVal arg As Object)
            ' Skips the event when no one listens.
            If (Not (Me.GetOptionsCompletedEvent) Is Nothing) Then
                ' The cast matches the base class's completion object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error before reading the byte arrays.
                RaiseEvent GetOptionsCompleted(Me, New GetOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetDateTime-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDateTime(ByRef Year As UShort, ByRef Month As UShort, ByRef Day As UShort, ByRef Hour As UShort, ByRef Minute As UShort, ByRef Second As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' No inputs are sent. Six date and time values come back at indices 1 to 6, then
            ' ErrClass at 7 and ErrNum at 8.
            Dim results() As Object = Me.Invoke("GetDateTime", New Object() {})
            ' Example: a reply of retval 0 and year 2000 through second 30 fills Year with 2000
            ' from index 1, and so on down to Second from index 6.
            Year = CType(results(1),UShort)
            ' A missing element converts to 0, so a Month of 0 can mean the element was absent.
            Month = CType(results(2),UShort)
            ' Day is read from index 3.
            Day = CType(results(3),UShort)
            ' Hour is read from index 4.
            Hour = CType(results(4),UShort)
            ' Minute is read from index 5.
            Minute = CType(results(5),UShort)
            ' Second is the last time field, at index 6.
            Second = CType(results(6),UShort)
            ' The six time outputs push ErrClass to index 7.
            ErrClass = CType(results(7),UInteger)
            ' ErrNum is at index 8.
            ErrNum = CType(results(8),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDateTimeAsync()
            ' The no-argument form forwards Nothing as user state.
            Me.GetDateTimeAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDateTimeAsync(ByVal userState As Object)
            ' Built on the first async GetDateTime call.
            If (Me.GetDateTimeOperationCompleted Is Nothing) Then
                ' Binds to GetDateTimeCompleted on this instance.
                Me.GetDateTimeOperationCompleted = AddressOf Me.OnGetDateTimeOperationCompleted
            End If
            ' Sends an empty request, and the six values arrive in the completed event's results.
            Me.InvokeAsync("GetDateTime", New Object() {}, Me.GetDateTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async GetDateTime calls.
        ''' </summary>
        Private Sub OnGetDateTimeOperationCompleted(ByVal arg As Object)
            ' Skips the event if no handler is attached.
            If (Not (Me.GetDateTimeCompletedEvent) Is Nothing) Then
                ' Unwraps the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The forwarded results follow the nine-slot layout of the blocking call.
                RaiseEvent GetDateTimeCompleted(Me, New GetDateTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetDateTime-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetDateTime(ByVal Year As UShort, ByVal Month As UShort, ByVal Day As UShort, ByVal Hour As UShort, ByVal Minute As UShort, ByVal Second As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The six values are sent as given, with no range check here, in the order year,
            ' month, day, hour, minute, second. Reply slots are retval 0, ErrClass 1 and ErrNum 2.
            Dim results() As Object = Me.Invoke("SetDateTime", New Object() {Year, Month, Day, Hour, Minute, Second})
            ' ErrClass is at index 1, since SetDateTime returns no data.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is at index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval unchanged.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetDateTimeAsync(ByVal Year As UShort, ByVal Month As UShort, ByVal Day As UShort, ByVal Hour As UShort, ByVal Minute As UShort, ByVal Second As UShort)
            ' Forwards all six values and adds Nothing as user state.
            Me.SetDateTimeAsync(Year, Month, Day, Hour, Minute, Second, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetDateTimeAsync(ByVal Year As UShort, ByVal Month As UShort, ByVal Day As UShort, ByVal Hour As UShort, ByVal Minute As UShort, ByVal Second As UShort, ByVal userState As Object)
            ' Cached on the first async SetDateTime call.
            If (Me.SetDateTimeOperationCompleted Is Nothing) Then
                ' Binds to SetDateTimeCompleted on this instance.
                Me.SetDateTimeOperationCompleted = AddressOf Me.OnSetDateTimeOperationCompleted
            End If
            ' The six values must stay in the same order as in the blocking SetDateTime, or they
            ' land in the wrong request elements.
            Me.InvokeAsync("SetDateTime", New Object() {Year, Month, Day, Hour, Minute, Second}, Me.SetDateTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetDateTimeCompleted when the call ends.
        ''' </summary>
        Private Sub OnSetDateTimeOperationCompleted(ByVal arg As Object)
            ' Skips the event with no subscriber.
            If (Not (Me.SetDateTimeCompletedEvent) Is Nothing) Then
                ' The cast matches what InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results carry retval and the error fields only.
                RaiseEvent SetDateTimeCompleted(Me, New SetDateTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetSerialNumber-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSerialNumber(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef SerialNumber As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' No inputs. Reply slots are retval 0, SerialNumber 1, ErrClass 2 and ErrNum 3.
            Dim results() As Object = Me.Invoke("GetSerialNumber", New Object() {})
            ' SerialNumber is nillable and may be Nothing.
            SerialNumber = CType(results(1),String)
            ' ErrClass at index 2.
            ErrClass = CType(results(2),UInteger)
            ' ErrNum at index 3.
            ErrNum = CType(results(3),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSerialNumberAsync()
            ' Forwards Nothing as user state.
            Me.GetSerialNumberAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSerialNumberAsync(ByVal userState As Object)
            ' Built on the first async GetSerialNumber call.
            If (Me.GetSerialNumberOperationCompleted Is Nothing) Then
                ' Binds to GetSerialNumberCompleted on this instance.
                Me.GetSerialNumberOperationCompleted = AddressOf Me.OnGetSerialNumberOperationCompleted
            End If
            ' Sends an empty request, and the serial number arrives in the completed event's
            ' results.
            Me.InvokeAsync("GetSerialNumber", New Object() {}, Me.GetSerialNumberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async GetSerialNumber calls.
        ''' </summary>
        Private Sub OnGetSerialNumberOperationCompleted(ByVal arg As Object)
            ' Skips the event if no handler is attached.
            If (Not (Me.GetSerialNumberCompletedEvent) Is Nothing) Then
                ' Unwraps the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string at index 1 of the forwarded results may be Nothing.
                RaiseEvent GetSerialNumberCompleted(Me, New GetSerialNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="PutFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PutFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Data As String, ByVal Size As UInteger, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Data, Size and PathName go out in that order. Size is sent as a separate value, and
            ' nothing here ties it to the length of Data. Reply slots are retval 0, ErrClass 1 and
            ' ErrNum 2.
            Dim results() As Object = Me.Invoke("PutFile", New Object() {Data, Size, PathName})
            ' ErrClass is at index 1, since PutFile returns no data.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is at index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval unchanged.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PutFileAsync(ByVal Data As String, ByVal Size As UInteger, ByVal PathName As String)
            ' Forwards the three inputs with no user state.
            Me.PutFileAsync(Data, Size, PathName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PutFileAsync(ByVal Data As String, ByVal Size As UInteger, ByVal PathName As String, ByVal userState As Object)
            ' Cached on the first async PutFile call.
            If (Me.PutFileOperationCompleted Is Nothing) Then
                ' Binds to PutFileCompleted on this instance.
                Me.PutFileOperationCompleted = AddressOf Me.OnPutFileOperationCompleted
            End If
            ' The input order must match the blocking PutFile.
            Me.InvokeAsync("PutFile", New Object() {Data, Size, PathName}, Me.PutFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PutFileCompleted when the call ends.
        ''' </summary>
        Private Sub OnPutFileOperationCompleted(ByVal arg As Object)
            ' Skips the event with no subscriber.
            If (Not (Me.PutFileCompletedEvent) Is Nothing) Then
                ' Unwraps the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results carry retval and the error fields.
                RaiseEvent PutFileCompleted(Me, New PutFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByRef Size As UInteger, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef Data As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Size is ByRef but also sent, so the caller's value goes out and is then replaced
            ' from index 1. Reply slots are retval 0, Size 1, Data 2, ErrClass 3 and ErrNum 4.
            Dim results() As Object = Me.Invoke("GetFile", New Object() {PathName, Size})
            ' A missing Size element sets the caller's Size to 0.
            Size = CType(results(1),UInteger)
            ' Data is nillable and may come back as Nothing.
            Data = CType(results(2),String)
            ' The two data outputs push ErrClass to index 3.
            ErrClass = CType(results(3),UInteger)
            ' ErrNum is at index 4.
            ErrNum = CType(results(4),UInteger)
            ' Returns retval from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFileAsync(ByVal PathName As String, ByVal Size As UInteger)
            ' Size is ByVal here because no value can be written back after an async call returns.
            ' The reply's Size comes in the completed event.
            Me.GetFileAsync(PathName, Size, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFileAsync(ByVal PathName As String, ByVal Size As UInteger, ByVal userState As Object)
            ' Built on the first async GetFile call.
            If (Me.GetFileOperationCompleted Is Nothing) Then
                ' Binds to GetFileCompleted on this instance.
                Me.GetFileOperationCompleted = AddressOf Me.OnGetFileOperationCompleted
            End If
            ' PathName and Size go out in the same order as in the blocking GetFile.
            Me.InvokeAsync("GetFile", New Object() {PathName, Size}, Me.GetFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for async GetFile calls.
        ''' </summary>
        Private Sub OnGetFileOperationCompleted(ByVal arg As Object)
            ' Skips the event if no handler is attached.
            If (Not (Me.GetFileCompletedEvent) Is Nothing) Then
                ' The cast matches the base class's completion object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The forwarded results use the five-slot layout of the blocking call.
                RaiseEvent GetFileCompleted(Me, New GetFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="PutBinaryFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PutBinaryFile(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByVal Data As Byte(), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Data is written as base64Binary. Nothing goes out as nil, and a zero-length array as
            ' an empty element. Reply slots are retval 0, ErrClass 1 and ErrNum 2.
            Dim results() As Object = Me.Invoke("PutBinaryFile", New Object() {Data, PathName})
            ' ErrClass is at index 1.
            ErrClass = CType(results(1),UInteger)
            ' ErrNum is at index 2.
            ErrNum = CType(results(2),UInteger)
            ' Returns retval without interpreting it.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PutBinaryFileAsync(ByVal Data As Byte(), ByVal PathName As String)
            ' Forwards Data and PathName with no user state.
            Me.PutBinaryFileAsync(Data, PathName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PutBinaryFileAsync(ByVal Data As Byte(), ByVal PathName As String, ByVal userState As Object)
            ' Cached on the first async PutBinaryFile call.
            If (Me.PutBinaryFileOperationCompleted Is Nothing) Then
                ' Binds to PutBinaryFileCompleted on this instance.
                Me.PutBinaryFileOperationCompleted = AddressOf Me.OnPutBinaryFileOperationCompleted
            End If
            ' The whole byte array is encoded into one request, and the method returns before the
            ' reply arrives.
            Me.InvokeAsync("PutBinaryFile", New Object() {Data, PathName}, Me.PutBinaryFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PutBinaryFileCompleted when the call ends.
        ''' </summary>
        Private Sub OnPutBinaryFileOperationCompleted(ByVal arg As Object)
            ' Skips the event if no one subscribed.
            If (Not (Me.PutBinaryFileCompletedEvent) Is Nothing) Then
                ' Unwraps the completion fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through, and handlers should check Error
                ' first.
                RaiseEvent PutBinaryFileCompleted(Me, New PutBinaryFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
