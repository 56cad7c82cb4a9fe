' Client-side SOAP calls that read and write per-process values on a remote service in the
' urn:OPENcontrol namespace, built as part of a class derived from SoapHttpClientProtocol. Each
' operation appears in three forms that share one wire method name. A blocking function calls
' Invoke and unpacks the returned object array into its return value and ByRef outputs. An Async
' overload pair starts the same call through InvokeAsync, and a private callback turns the raw
' InvokeCompletedEventArgs into a typed Completed event. The Async path keeps one callback
' delegate per operation in a class field, created on first use and reused by every later call on
' that proxy instance.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document-style, literal, wrapped binding. The request is a single element named after
        ''' the method in urn:OPENcontrol, holding ProcNum and FeedRapidOver. The reply is expected
        ''' as an element named SetFeedRapidOver-R instead of the default SetFeedRapidOverResponse,
        ''' so the reply can only be read if this name matches what the server sends. The empty
        ''' first argument means an empty SOAPAction header. The retval attribute on the return type
        ''' maps the function result to the retval child of the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetFeedRapidOver-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetFeedRapidOver(ByVal ProcNum As UShort, ByVal FeedRapidOver As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only the ByVal parameters go into the request array, in declaration order. ErrClass
            ' and ErrNum are never sent; they are filled from the reply. If Invoke throws, for
            ' example on a SOAP fault, the next lines never run and both ByRef outputs keep
            ' whatever the caller passed in.
            Dim results() As Object = Me.Invoke("SetFeedRapidOver", New Object() {ProcNum, FeedRapidOver})
            ' The reply array lists retval first, then each ByRef parameter in declaration order.
            ' Here results(0) is retval, results(1) is ErrClass and results(2) is ErrNum, so
            ' reordering the ByRef parameters in the signature shifts these indices.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' The outputs are assigned before the return, so a caller sees ErrClass and ErrNum
            ' already set when it inspects the returned retval.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot tell
        ''' concurrent calls apart by their state.
        ''' </summary>
        Public Overloads Sub SetFeedRapidOverAsync(ByVal ProcNum As UShort, ByVal FeedRapidOver As UShort)
            Me.SetFeedRapidOverAsync(ProcNum, FeedRapidOver, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking; the outcome arrives only through
        ''' SetFeedRapidOverCompleted. A non-null userState comes back unchanged in the event args,
        ''' and with this base class it should differ from the state of any call still in flight.
        ''' </summary>
        Public Overloads Sub SetFeedRapidOverAsync(ByVal ProcNum As UShort, ByVal FeedRapidOver As UShort, ByVal userState As Object)
            ' The delegate is created once per proxy instance and then reused, so repeated async
            ' calls allocate no new callback.
            If (Me.SetFeedRapidOverOperationCompleted Is Nothing) Then
                Me.SetFeedRapidOverOperationCompleted = AddressOf Me.OnSetFeedRapidOverOperationCompleted
            End If
            ' Same argument array as the blocking form. ErrClass and ErrNum are not returned as
            ' ByRef values here; they travel inside the completion results.
            Me.InvokeAsync("SetFeedRapidOver", New Object() {ProcNum, FeedRapidOver}, Me.SetFeedRapidOverOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the async call finishes, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnSetFeedRapidOverOperationCompleted(ByVal arg As Object)
            ' SetFeedRapidOverCompletedEvent is the hidden backing field Visual Basic generates
            ' for the event. It is Nothing when no handler is attached, and then the outcome,
            ' including any error, is dropped without notice.
            If (Not (Me.SetFeedRapidOverCompletedEvent) Is Nothing) Then
                ' The base class passes its completion data as Object to fit the callback
                ' signature, hence the cast.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same {retval, ErrClass, ErrNum} array the blocking form indexes.
                ' A failure of the call is carried in Error rather than thrown.
                RaiseEvent SetFeedRapidOverCompleted(Me, New SetFeedRapidOverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as SetFeedRapidOver; only the method name and the reply element
        ''' SetSpeedRateOver-R differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetSpeedRateOver-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetSpeedRateOver(ByVal ProcNum As UShort, ByVal SpeedRateOver As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The request carries ProcNum and SpeedRateOver. The reply array is {retval, ErrClass,
            ' ErrNum}, read at indices 0, 1 and 2.
            Dim results() As Object = Me.Invoke("SetSpeedRateOver", New Object() {ProcNum, SpeedRateOver})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub SetSpeedRateOverAsync(ByVal ProcNum As UShort, ByVal SpeedRateOver As UShort)
            Me.SetSpeedRateOverAsync(ProcNum, SpeedRateOver, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result reaches callers only if a SetSpeedRateOverCompleted handler is attached by
        ''' the time the call completes.
        ''' </summary>
        Public Overloads Sub SetSpeedRateOverAsync(ByVal ProcNum As UShort, ByVal SpeedRateOver As UShort, ByVal userState As Object)
            ' Lazily caches the completion delegate in its field on the first async call of this
            ' operation.
            If (Me.SetSpeedRateOverOperationCompleted Is Nothing) Then
                Me.SetSpeedRateOverOperationCompleted = AddressOf Me.OnSetSpeedRateOverOperationCompleted
            End If
            Me.InvokeAsync("SetSpeedRateOver", New Object() {ProcNum, SpeedRateOver}, Me.SetSpeedRateOverOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same completion routing as the other operations, typed for SetSpeedRateOver.
        ''' </summary>
        Private Sub OnSetSpeedRateOverOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event and no error surfaced.
            If (Not (Me.SetSpeedRateOverCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSpeedRateOverCompleted(Me, New SetSpeedRateOverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reply element SetManMovDirection-R. Direction is sent as a raw UShort; nothing here
        ''' limits it to particular values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetManMovDirection-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetManMovDirection(ByVal ProcNum As UShort, ByVal Direction As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Two request elements, ProcNum then Direction; the reply has the three-entry setter
            ' layout.
            Dim results() As Object = Me.Invoke("SetManMovDirection", New Object() {ProcNum, Direction})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub SetManMovDirectionAsync(ByVal ProcNum As UShort, ByVal Direction As UShort)
            Me.SetManMovDirectionAsync(ProcNum, Direction, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form; ErrClass and ErrNum reach handlers through the event args.
        ''' </summary>
        Public Overloads Sub SetManMovDirectionAsync(ByVal ProcNum As UShort, ByVal Direction As UShort, ByVal userState As Object)
            ' The check keeps one delegate instance for all async calls of this operation.
            If (Me.SetManMovDirectionOperationCompleted Is Nothing) Then
                Me.SetManMovDirectionOperationCompleted = AddressOf Me.OnSetManMovDirectionOperationCompleted
            End If
            Me.InvokeAsync("SetManMovDirection", New Object() {ProcNum, Direction}, Me.SetManMovDirectionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per completed SetManMovDirection async call.
        ''' </summary>
        Private Sub OnSetManMovDirectionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetManMovDirectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in this operation's own event args type so
                ' handlers receive it typed.
                RaiseEvent SetManMovDirectionCompleted(Me, New SetManMovDirectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First getter in the file: the binding is the same, but the reply element GetVarJOG-R
        ''' carries an extra Value child alongside retval, ErrClass and ErrNum.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetVarJOG-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVarJOG(ByVal ProcNum As UShort, ByRef Value As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only ProcNum is sent. Value is ByRef, so it is purely an output filled from the
            ' reply, and whatever the caller passes in is not transmitted.
            Dim results() As Object = Me.Invoke("GetVarJOG", New Object() {ProcNum})
            ' With one more output the reply array has four entries: results(0) retval, results(1)
            ' Value as Double, results(2) ErrClass, results(3) ErrNum. So ErrClass and ErrNum sit
            ' one index higher than in the setters.
            Value = CType(results(1),Double)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub GetVarJOGAsync(ByVal ProcNum As UShort)
            Me.GetVarJOGAsync(ProcNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' The read Value comes back only inside GetVarJOGCompleted's results, because the async
        ''' form has no ByRef parameters.
        ''' </summary>
        Public Overloads Sub GetVarJOGAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            If (Me.GetVarJOGOperationCompleted Is Nothing) Then
                Me.GetVarJOGOperationCompleted = AddressOf Me.OnGetVarJOGOperationCompleted
            End If
            ' The argument array holds ProcNum alone, matching the blocking form.
            Me.InvokeAsync("GetVarJOG", New Object() {ProcNum}, Me.GetVarJOGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetVarJOG; the same null-subscriber rule applies.
        ''' </summary>
        Private Sub OnGetVarJOGOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVarJOGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four-entry results array is passed through as is.
                RaiseEvent GetVarJOGCompleted(Me, New GetVarJOGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart of GetVarJOG: it writes the Double Value instead of reading it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetVarJOG-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetVarJOG(ByVal ProcNum As UShort, ByVal Value As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Value is ByVal here, so it travels in the request as the second element, and the
            ' reply shrinks back to three entries.
            Dim results() As Object = Me.Invoke("SetVarJOG", New Object() {ProcNum, Value})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub SetVarJOGAsync(ByVal ProcNum As UShort, ByVal Value As Double)
            Me.SetVarJOGAsync(ProcNum, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends ProcNum and the Double Value without waiting for the reply.
        ''' </summary>
        Public Overloads Sub SetVarJOGAsync(ByVal ProcNum As UShort, ByVal Value As Double, ByVal userState As Object)
            ' One cached delegate per operation; it is separate from the GetVarJOG field.
            If (Me.SetVarJOGOperationCompleted Is Nothing) Then
                Me.SetVarJOGOperationCompleted = AddressOf Me.OnSetVarJOGOperationCompleted
            End If
            Me.InvokeAsync("SetVarJOG", New Object() {ProcNum, Value}, Me.SetVarJOGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetVarJOGCompleted only when a handler exists.
        ''' </summary>
        Private Sub OnSetVarJOGOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVarJOGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetVarJOGCompleted(Me, New SetVarJOGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reply element SetVarUAS-R; Mode is a UShort passed through without checks.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetVarUAS-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetVarUAS(ByVal ProcNum As UShort, ByVal Mode As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Request {ProcNum, Mode}; reply {retval, ErrClass, ErrNum}.
            Dim results() As Object = Me.Invoke("SetVarUAS", New Object() {ProcNum, Mode})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub SetVarUASAsync(ByVal ProcNum As UShort, ByVal Mode As UShort)
            Me.SetVarUASAsync(ProcNum, Mode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of SetVarUAS; outputs arrive through SetVarUASCompleted.
        ''' </summary>
        Public Overloads Sub SetVarUASAsync(ByVal ProcNum As UShort, ByVal Mode As UShort, ByVal userState As Object)
            ' Created on first use and reused afterwards.
            If (Me.SetVarUASOperationCompleted Is Nothing) Then
                Me.SetVarUASOperationCompleted = AddressOf Me.OnSetVarUASOperationCompleted
            End If
            Me.InvokeAsync("SetVarUAS", New Object() {ProcNum, Mode}, Me.SetVarUASOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Drops the result if SetVarUASCompleted has no handlers.
        ''' </summary>
        Private Sub OnSetVarUASOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVarUASCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetVarUASCompleted(Me, New SetVarUASCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Getter whose Value is a UShort rather than the Double used by GetVarJOG.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetVarRCM-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVarRCM(ByVal ProcNum As UShort, ByRef Value As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only ProcNum is sent; Value is an output.
            Dim results() As Object = Me.Invoke("GetVarRCM", New Object() {ProcNum})
            ' Same four-entry layout as GetVarJOG: results(1) is Value, here as UShort, and
            ' ErrClass and ErrNum follow at 2 and 3.
            Value = CType(results(1),UShort)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetVarRCMAsync(ByVal ProcNum As UShort)
            Me.GetVarRCMAsync(ProcNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' The UShort Value is available to handlers only through the completed event.
        ''' </summary>
        Public Overloads Sub GetVarRCMAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            If (Me.GetVarRCMOperationCompleted Is Nothing) Then
                Me.GetVarRCMOperationCompleted = AddressOf Me.OnGetVarRCMOperationCompleted
            End If
            Me.InvokeAsync("GetVarRCM", New Object() {ProcNum}, Me.GetVarRCMOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion for GetVarRCM.
        ''' </summary>
        Private Sub OnGetVarRCMOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVarRCMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVarRCMCompleted(Me, New GetVarRCMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Setter paired with GetVarRCM; its Mode input and the getter's Value output are both
        ''' UShort.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetVarRCM-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetVarRCM(ByVal ProcNum As UShort, ByVal Mode As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Request {ProcNum, Mode}; the three-entry reply puts ErrClass at 1 and ErrNum at 2.
            Dim results() As Object = Me.Invoke("SetVarRCM", New Object() {ProcNum, Mode})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub SetVarRCMAsync(ByVal ProcNum As UShort, ByVal Mode As UShort)
            Me.SetVarRCMAsync(ProcNum, Mode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of SetVarRCM.
        ''' </summary>
        Public Overloads Sub SetVarRCMAsync(ByVal ProcNum As UShort, ByVal Mode As UShort, ByVal userState As Object)
            If (Me.SetVarRCMOperationCompleted Is Nothing) Then
                Me.SetVarRCMOperationCompleted = AddressOf Me.OnSetVarRCMOperationCompleted
            End If
            Me.InvokeAsync("SetVarRCM", New Object() {ProcNum, Mode}, Me.SetVarRCMOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips the event when nothing is subscribed.
        ''' </summary>
        Private Sub OnSetVarRCMOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVarRCMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetVarRCMCompleted(Me, New SetVarRCMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UShort getter with the same shape as GetVarRCM, reply element GetVarCYCTIME-R.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetVarCYCTIME-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVarCYCTIME(ByVal ProcNum As UShort, ByRef Value As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' ProcNum is the only request element.
            Dim results() As Object = Me.Invoke("GetVarCYCTIME", New Object() {ProcNum})
            ' Four-entry reply: retval 0, Value 1, ErrClass 2, ErrNum 3.
            Value = CType(results(1),UShort)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetVarCYCTIMEAsync(ByVal ProcNum As UShort)
            Me.GetVarCYCTIMEAsync(ProcNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Value reaches callers through GetVarCYCTIMECompleted.
        ''' </summary>
        Public Overloads Sub GetVarCYCTIMEAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            If (Me.GetVarCYCTIMEOperationCompleted Is Nothing) Then
                Me.GetVarCYCTIMEOperationCompleted = AddressOf Me.OnGetVarCYCTIMEOperationCompleted
            End If
            Me.InvokeAsync("GetVarCYCTIME", New Object() {ProcNum}, Me.GetVarCYCTIMEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routing for GetVarCYCTIME.
        ''' </summary>
        Private Sub OnGetVarCYCTIMEOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVarCYCTIMECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVarCYCTIMECompleted(Me, New GetVarCYCTIMECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Writes the UShort that GetVarCYCTIME reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetVarCYCTIME-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetVarCYCTIME(ByVal ProcNum As UShort, ByVal Value As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Value is ByVal and goes out as the second request element; the reply is the
            ' three-entry setter layout.
            Dim results() As Object = Me.Invoke("SetVarCYCTIME", New Object() {ProcNum, Value})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub SetVarCYCTIMEAsync(ByVal ProcNum As UShort, ByVal Value As UShort)
            Me.SetVarCYCTIMEAsync(ProcNum, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of SetVarCYCTIME.
        ''' </summary>
        Public Overloads Sub SetVarCYCTIMEAsync(ByVal ProcNum As UShort, ByVal Value As UShort, ByVal userState As Object)
            If (Me.SetVarCYCTIMEOperationCompleted Is Nothing) Then
                Me.SetVarCYCTIMEOperationCompleted = AddressOf Me.OnSetVarCYCTIMEOperationCompleted
            End If
            Me.InvokeAsync("SetVarCYCTIME", New Object() {ProcNum, Value}, Me.SetVarCYCTIMEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion for SetVarCYCTIME.
        ''' </summary>
        Private Sub OnSetVarCYCTIMEOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVarCYCTIMECompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetVarCYCTIMECompleted(Me, New SetVarCYCTIMECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Generic word getter: VarType chooses which process variable is read, so one wire
        ''' operation serves every member of PROCWORDVARTYPE.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetProcVarWord-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProcVarWord(ByVal ProcNum As UShort, ByVal VarType As PROCWORDVARTYPE, ByRef Value As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Two request elements, ProcNum then VarType; VarType is serialized by XmlSerializer
            ' according to the PROCWORDVARTYPE type.
            Dim results() As Object = Me.Invoke("GetProcVarWord", New Object() {ProcNum, VarType})
            ' Reply layout is the getter one: retval, UShort Value, ErrClass, ErrNum at indices 0
            ' to 3.
            Value = CType(results(1),UShort)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetProcVarWordAsync(ByVal ProcNum As UShort, ByVal VarType As PROCWORDVARTYPE)
            Me.GetProcVarWordAsync(ProcNum, VarType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async read of the word variable that VarType selects.
        ''' </summary>
        Public Overloads Sub GetProcVarWordAsync(ByVal ProcNum As UShort, ByVal VarType As PROCWORDVARTYPE, ByVal userState As Object)
            If (Me.GetProcVarWordOperationCompleted Is Nothing) Then
                Me.GetProcVarWordOperationCompleted = AddressOf Me.OnGetProcVarWordOperationCompleted
            End If
            Me.InvokeAsync("GetProcVarWord", New Object() {ProcNum, VarType}, Me.GetProcVarWordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routing for GetProcVarWord.
        ''' </summary>
        Private Sub OnGetProcVarWordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProcVarWordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProcVarWordCompleted(Me, New GetProcVarWordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Generic word setter matching GetProcVarWord; VarType picks the target variable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetProcVarWord-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetProcVarWord(ByVal ProcNum As UShort, ByVal VarType As PROCWORDVARTYPE, ByVal Value As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Three request elements in declaration order: ProcNum, VarType, Value.
            Dim results() As Object = Me.Invoke("SetProcVarWord", New Object() {ProcNum, VarType, Value})
            ' No Value output here, so the three-entry layout applies: ErrClass at 1, ErrNum at 2.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub SetProcVarWordAsync(ByVal ProcNum As UShort, ByVal VarType As PROCWORDVARTYPE, ByVal Value As UShort)
            Me.SetProcVarWordAsync(ProcNum, VarType, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form; the argument order must match the blocking call's array.
        ''' </summary>
        Public Overloads Sub SetProcVarWordAsync(ByVal ProcNum As UShort, ByVal VarType As PROCWORDVARTYPE, ByVal Value As UShort, ByVal userState As Object)
            If (Me.SetProcVarWordOperationCompleted Is Nothing) Then
                Me.SetProcVarWordOperationCompleted = AddressOf Me.OnSetProcVarWordOperationCompleted
            End If
            Me.InvokeAsync("SetProcVarWord", New Object() {ProcNum, VarType, Value}, Me.SetProcVarWordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion for SetProcVarWord.
        ''' </summary>
        Private Sub OnSetProcVarWordOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetProcVarWordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetProcVarWordCompleted(Me, New SetProcVarWordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Generic Double getter: VarType from PROCDOUBLEVARTYPE selects the variable, mirroring
        ''' GetProcVarWord but with a Double Value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetProcVarDouble-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProcVarDouble(ByVal ProcNum As UShort, ByVal VarType As PROCDOUBLEVARTYPE, ByRef Value As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Request {ProcNum, VarType}; Value is output only.
            Dim results() As Object = Me.Invoke("GetProcVarDouble", New Object() {ProcNum, VarType})
            ' results(1) is read as Double, with ErrClass and ErrNum following at 2 and 3.
            Value = CType(results(1),Double)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetProcVarDoubleAsync(ByVal ProcNum As UShort, ByVal VarType As PROCDOUBLEVARTYPE)
            Me.GetProcVarDoubleAsync(ProcNum, VarType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async read of the Double variable that VarType selects.
        ''' </summary>
        Public Overloads Sub GetProcVarDoubleAsync(ByVal ProcNum As UShort, ByVal VarType As PROCDOUBLEVARTYPE, ByVal userState As Object)
            If (Me.GetProcVarDoubleOperationCompleted Is Nothing) Then
                Me.GetProcVarDoubleOperationCompleted = AddressOf Me.OnGetProcVarDoubleOperationCompleted
            End If
            Me.InvokeAsync("GetProcVarDouble", New Object() {ProcNum, VarType}, Me.GetProcVarDoubleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routing for GetProcVarDouble.
        ''' </summary>
        Private Sub OnGetProcVarDoubleOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProcVarDoubleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProcVarDoubleCompleted(Me, New GetProcVarDoubleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Generic Double setter paired with GetProcVarDouble.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetProcVarDouble-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetProcVarDouble(ByVal ProcNum As UShort, ByVal VarType As PROCDOUBLEVARTYPE, ByVal Value As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Three request elements: ProcNum, VarType and the Double Value.
            Dim results() As Object = Me.Invoke("SetProcVarDouble", New Object() {ProcNum, VarType, Value})
            ' The reply has three entries, so ErrClass is at 1 and ErrNum at 2.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub SetProcVarDoubleAsync(ByVal ProcNum As UShort, ByVal VarType As PROCDOUBLEVARTYPE, ByVal Value As Double)
            Me.SetProcVarDoubleAsync(ProcNum, VarType, Value, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of SetProcVarDouble; like every other operation, it caches its
        ''' delegate on first use.
        ''' </summary>
        Public Overloads Sub SetProcVarDoubleAsync(ByVal ProcNum As UShort, ByVal VarType As PROCDOUBLEVARTYPE, ByVal Value As Double, ByVal userState As Object)
            If (Me.SetProcVarDoubleOperationCompleted Is Nothing) Then
                Me.SetProcVarDoubleOperationCompleted = AddressOf Me.OnSetProcVarDoubleOperationCompleted
            End If
            ' Same request array as the blocking form; the outcome is delivered through the cached
            ' SetProcVarDoubleOperationCompleted delegate.
            Me.InvokeAsync("SetProcVarDouble", New Object() {ProcNum, VarType, Value}, Me.SetProcVarDoubleOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
