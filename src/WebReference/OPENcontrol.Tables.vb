' Gives the SOAP client for the urn:OPENcontrol service its table calls: resetting, locking and
' unlocking a table by number, and reading or writing one record of the origin, tool, offset, user
' and magazine tables. Each call comes in three cooperating parts. A blocking function calls
' Invoke and unpacks the response array into a UShort return value plus ByRef error class and
' error number. An Async pair forwards the short overload with a Nothing userState and, in the
' long overload, lazily caches a completion callback before calling InvokeAsync. A private handler
' turns the finished call into the matching Completed event. The blocking and async forms share no
' state with each other, so either may be called first.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Private Sub OnReadWarningMsgOperationCompleted(ByVal arg As Object)
            ' The event backing field stays Nothing until a handler is attached to
            ' ReadWarningMsgCompleted; until then the finished call, including any error it
            ' carries, is dropped without raising anything.
            If (Not (Me.ReadWarningMsgCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its callback an InvokeCompletedEventArgs typed as Object, so
                ' this cast recovers Results, Error, Cancelled and UserState; any other argument
                ' type would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are copied into the typed event args so handlers can read the
                ' reply; the base class posts this callback through the context captured when
                ' InvokeAsync was called, so a caller on a UI thread gets the event back on that
                ' thread.
                RaiseEvent ReadWarningMsgCompleted(Me, New ReadWarningMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ResetSingleTableII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetSingleTableII(ByVal TableNum As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Invoke looks up this method by the string name through reflection to read its SOAP
            ' attributes, so the string must match the function name exactly. Only TableNum is
            ' sent, because ErrClass and ErrNum are outputs only. A SOAP fault or transport
            ' failure throws here, before either ByRef argument is assigned, so the caller's
            ' variables keep their old values in that case.
            Dim results() As Object = Me.Invoke("ResetSingleTableII", New Object() {TableNum})
            ' The response array puts the return value first and then each ByRef output in
            ' declaration order: index 0 is retval, 1 is ErrClass and 2 is ErrNum. For a reply
            ' carrying 1, 3 and 7 in that order, the caller gets 1 returned and 3 and 7 in its two
            ' variables.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' CType from Object unboxes the value; a Nothing entry becomes 0 instead of throwing,
            ' so a zero return cannot by itself be told apart from an absent value.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ResetSingleTableIIAsync(ByVal TableNum As UShort)
            ' Forwards with a Nothing userState, so ResetSingleTableIICompleted handlers see
            ' UserState as Nothing and cannot use it to tell overlapping resets apart.
            Me.ResetSingleTableIIAsync(TableNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResetSingleTableIIAsync(ByVal TableNum As UShort, ByVal userState As Object)
            ' The delegate is built on the first async reset and reused by every later one. The
            ' check is not locked, so two threads arriving together may each build one; both point
            ' to the same handler, and the last assignment is kept.
            If (Me.ResetSingleTableIIOperationCompleted Is Nothing) Then
                Me.ResetSingleTableIIOperationCompleted = AddressOf Me.OnResetSingleTableIIOperationCompleted
            End If
            ' InvokeAsync returns at once and later hands the outcome to the cached callback.
            ' userState also keys the pending call for CancelAsync, and the base class refuses a
            ' second outstanding call that reuses a non-Nothing state object.
            Me.InvokeAsync("ResetSingleTableII", New Object() {TableNum}, Me.ResetSingleTableIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnResetSingleTableIIOperationCompleted(ByVal arg As Object)
            ' On failure or cancellation the Results array is not meaningful, so handlers should
            ' read Error and Cancelled from the event args before the return value or error codes.
            If (Not (Me.ResetSingleTableIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the same layout as in the blocking call, so the event args see
                ' retval at 0, ErrClass at 1 and ErrNum at 2.
                RaiseEvent ResetSingleTableIICompleted(Me, New ResetSingleTableIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LockTableII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LockTableII(ByVal TableNum As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Same request shape as the reset call: one UShort table number wrapped in the
            ' LockTableII element of urn:OPENcontrol, with the reply read from the LockTableII-R
            ' element named in the attribute.
            Dim results() As Object = Me.Invoke("LockTableII", New Object() {TableNum})
            ' The error class and number travel in the reply body rather than as a SOAP fault, so
            ' a call that returns normally can still carry a service-side error that the caller
            ' has to check.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LockTableIIAsync(ByVal TableNum As UShort)
            ' Short form for callers that need no correlation; the completion event then carries a
            ' Nothing UserState.
            Me.LockTableIIAsync(TableNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LockTableIIAsync(ByVal TableNum As UShort, ByVal userState As Object)
            ' Cached the same way as the reset callback, with its own field, so lock and unlock
            ' completions are never routed to each other's handler.
            If (Me.LockTableIIOperationCompleted Is Nothing) Then
                Me.LockTableIIOperationCompleted = AddressOf Me.OnLockTableIIOperationCompleted
            End If
            ' The argument array order must match the parameters of LockTableII, because Invoke
            ' serializes arguments by position against that method's signature.
            Me.InvokeAsync("LockTableII", New Object() {TableNum}, Me.LockTableIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnLockTableIIOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to LockTableIICompleted the outcome of an async lock is lost,
            ' including whether the lock succeeded.
            If (Not (Me.LockTableIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is this client instance, so one handler shared by several clients can
                ' tell which one finished.
                RaiseEvent LockTableIICompleted(Me, New LockTableIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="UnLockTableII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnLockTableII(ByVal TableNum As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends the table number under the UnLockTableII element; like the other table calls,
            ' it is a separate round trip with no state kept on this client between a lock and its
            ' unlock.
            Dim results() As Object = Me.Invoke("UnLockTableII", New Object() {TableNum})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' Return value and error codes follow the same three-entry layout as the lock call, so
            ' code handling both can share one unpacking routine.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnLockTableIIAsync(ByVal TableNum As UShort)
            ' Forwards with no state object, so an unlock started this way cannot be singled out
            ' by state in the Completed event.
            Me.UnLockTableIIAsync(TableNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnLockTableIIAsync(ByVal TableNum As UShort, ByVal userState As Object)
            If (Me.UnLockTableIIOperationCompleted Is Nothing) Then
                ' The cached delegate points at OnUnLockTableIIOperationCompleted; pointing it
                ' elsewhere would raise the wrong Completed event for this call.
                Me.UnLockTableIIOperationCompleted = AddressOf Me.OnUnLockTableIIOperationCompleted
            End If
            ' The operation name string picks both the SOAP method metadata and the pending-call
            ' entry, so it must equal the blocking function's name.
            Me.InvokeAsync("UnLockTableII", New Object() {TableNum}, Me.UnLockTableIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnUnLockTableIIOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing field directly, because a VB event cannot itself be
            ' compared with Nothing.
            If (Not (Me.UnLockTableIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnLockTableIICompleted(Me, New UnLockTableIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetOriginTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOriginTabRecordII(ByVal RecordNum As UInteger, ByRef RecordBuff As ORIGINTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only RecordNum goes out; RecordBuff is ByRef solely to receive the record, so
            ' whatever the caller passes in is never sent and is overwritten on success.
            Dim results() As Object = Me.Invoke("GetOriginTabRecordII", New Object() {RecordNum})
            ' One extra output shifts the layout by one against the table calls: 0 is retval, 1
            ' the record, 2 ErrClass and 3 ErrNum. Adding or reordering ByRef parameters changes
            ' these indexes, and every CType here must follow.
            RecordBuff = CType(results(1),ORIGINTABLEII)
            ErrClass = CType(results(2),UInteger)
            ' ErrNum sits at index 3 here but at 2 in the set call, because the record occupies
            ' index 1 only in reads.
            ErrNum = CType(results(3),UInteger)
            ' The return value is still read from index 0 whatever outputs follow, since retval
            ' always leads the response array.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOriginTabRecordIIAsync(ByVal RecordNum As UInteger)
            ' The record number is the only input, so the short overload just adds the Nothing
            ' userState.
            Me.GetOriginTabRecordIIAsync(RecordNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOriginTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal userState As Object)
            If (Me.GetOriginTabRecordIIOperationCompleted Is Nothing) Then
                ' The async read has no ByRef parameters; the record reaches the caller only
                ' through the GetOriginTabRecordIICompleted event args.
                Me.GetOriginTabRecordIIOperationCompleted = AddressOf Me.OnGetOriginTabRecordIIOperationCompleted
            End If
            ' The request carries just RecordNum; the ORIGINTABLEII record is deserialized later
            ' and arrives inside the Results array passed to the callback.
            Me.InvokeAsync("GetOriginTabRecordII", New Object() {RecordNum}, Me.GetOriginTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetOriginTabRecordIIOperationCompleted(ByVal arg As Object)
            ' A subscriber must be attached before the reply arrives; attaching one afterwards
            ' does not replay this result.
            If (Not (Me.GetOriginTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the whole Results array, so the record at index 1 and the
                ' error codes at 2 and 3 are read from there.
                RaiseEvent GetOriginTabRecordIICompleted(Me, New GetOriginTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetOriginTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetOriginTabRecordII(ByVal RecordNum As UInteger, ByVal RecordBuff As ORIGINTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Both RecordNum and the record travel in the request, in parameter order, and the
            ' record is written by the XML serializer as the SetOriginTabRecordII element content.
            Dim results() As Object = Me.Invoke("SetOriginTabRecordII", New Object() {RecordNum, RecordBuff})
            ' No record comes back, so the reply has three entries and ErrClass sits at index 1,
            ' one place earlier than in the read call.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' The write's return value is read the same way as the read's, from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetOriginTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As ORIGINTABLEII)
            ' Forwards both inputs unchanged and adds only the Nothing userState.
            Me.SetOriginTabRecordIIAsync(RecordNum, RecordBuff, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetOriginTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As ORIGINTABLEII, ByVal userState As Object)
            If (Me.SetOriginTabRecordIIOperationCompleted Is Nothing) Then
                ' Each record type has its own cached callback, so an origin write never raises
                ' the read's Completed event.
                Me.SetOriginTabRecordIIOperationCompleted = AddressOf Me.OnSetOriginTabRecordIIOperationCompleted
            End If
            ' Argument order must stay RecordNum then RecordBuff to match the method signature
            ' that InvokeAsync reflects over.
            Me.InvokeAsync("SetOriginTabRecordII", New Object() {RecordNum, RecordBuff}, Me.SetOriginTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSetOriginTabRecordIIOperationCompleted(ByVal arg As Object)
            ' The outcome of an async origin write is only observable through this event; with no
            ' subscriber the caller cannot learn whether the write took effect.
            If (Not (Me.SetOriginTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetOriginTabRecordIICompleted(Me, New SetOriginTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetToolTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetToolTabRecordII(ByVal RecordNum As UInteger, ByRef RecordBuff As TOOLTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Same record read as the origin call but for TOOLTABLEII, under the
            ' GetToolTabRecordII and GetToolTabRecordII-R elements.
            Dim results() As Object = Me.Invoke("GetToolTabRecordII", New Object() {RecordNum})
            ' Index 1 must cast to TOOLTABLEII; a reply deserialized as another type throws
            ' InvalidCastException here before ErrClass and ErrNum are set.
            RecordBuff = CType(results(1),TOOLTABLEII)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetToolTabRecordIIAsync(ByVal RecordNum As UInteger)
            Me.GetToolTabRecordIIAsync(RecordNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetToolTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal userState As Object)
            If (Me.GetToolTabRecordIIOperationCompleted Is Nothing) Then
                Me.GetToolTabRecordIIOperationCompleted = AddressOf Me.OnGetToolTabRecordIIOperationCompleted
            End If
            ' Only the record number is queued; the TOOLTABLEII record comes back later through
            ' the callback's Results array.
            Me.InvokeAsync("GetToolTabRecordII", New Object() {RecordNum}, Me.GetToolTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetToolTabRecordIIOperationCompleted(ByVal arg As Object)
            ' Missing subscriber means the fetched tool record is discarded after the call
            ' completes.
            If (Not (Me.GetToolTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetToolTabRecordIICompleted(Me, New GetToolTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetToolTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetToolTabRecordII(ByVal RecordNum As UInteger, ByVal RecordBuff As TOOLTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Writes a TOOLTABLEII record at RecordNum; the record is serialized from the value
            ' passed, and nothing in the reply returns it.
            Dim results() As Object = Me.Invoke("SetToolTabRecordII", New Object() {RecordNum, RecordBuff})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetToolTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As TOOLTABLEII)
            ' Passes Nothing as userState, so tool writes started here share a null correlation
            ' value in their events.
            Me.SetToolTabRecordIIAsync(RecordNum, RecordBuff, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetToolTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As TOOLTABLEII, ByVal userState As Object)
            If (Me.SetToolTabRecordIIOperationCompleted Is Nothing) Then
                Me.SetToolTabRecordIIOperationCompleted = AddressOf Me.OnSetToolTabRecordIIOperationCompleted
            End If
            ' The two-element array mirrors the blocking call's arguments, so sync and async
            ' writes send identical requests.
            Me.InvokeAsync("SetToolTabRecordII", New Object() {RecordNum, RecordBuff}, Me.SetToolTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSetToolTabRecordIIOperationCompleted(ByVal arg As Object)
            ' Tool write completion is raised only when SetToolTabRecordIICompleted has a handler.
            If (Not (Me.SetToolTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetToolTabRecordIICompleted(Me, New SetToolTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetOffsetTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOffsetTabRecordII(ByVal RecordNum As UInteger, ByRef RecordBuff As OFFSETTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reads an OFFSETTABLEII record; as with the other reads, RecordBuff is overwritten
            ' and never sent.
            Dim results() As Object = Me.Invoke("GetOffsetTabRecordII", New Object() {RecordNum})
            ' Casting the record before the error codes means a type mismatch throws before
            ' ErrClass and ErrNum are assigned, leaving them at the caller's values.
            RecordBuff = CType(results(1),OFFSETTABLEII)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOffsetTabRecordIIAsync(ByVal RecordNum As UInteger)
            Me.GetOffsetTabRecordIIAsync(RecordNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOffsetTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal userState As Object)
            If (Me.GetOffsetTabRecordIIOperationCompleted Is Nothing) Then
                Me.GetOffsetTabRecordIIOperationCompleted = AddressOf Me.OnGetOffsetTabRecordIIOperationCompleted
            End If
            ' Queues the offset read; the result reaches the caller only through
            ' GetOffsetTabRecordIICompleted.
            Me.InvokeAsync("GetOffsetTabRecordII", New Object() {RecordNum}, Me.GetOffsetTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetOffsetTabRecordIIOperationCompleted(ByVal arg As Object)
            ' The offset read handler follows the same rule: no subscriber, no notification.
            If (Not (Me.GetOffsetTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOffsetTabRecordIICompleted(Me, New GetOffsetTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetOffsetTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetOffsetTabRecordII(ByVal RecordNum As UInteger, ByVal RecordBuff As OFFSETTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends RecordNum and the OFFSETTABLEII record; the reply carries only the return
            ' value and error codes at indexes 0 to 2.
            Dim results() As Object = Me.Invoke("SetOffsetTabRecordII", New Object() {RecordNum, RecordBuff})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetOffsetTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As OFFSETTABLEII)
            ' The short form keeps the record and record number but gives no userState for
            ' correlation.
            Me.SetOffsetTabRecordIIAsync(RecordNum, RecordBuff, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetOffsetTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As OFFSETTABLEII, ByVal userState As Object)
            If (Me.SetOffsetTabRecordIIOperationCompleted Is Nothing) Then
                Me.SetOffsetTabRecordIIOperationCompleted = AddressOf Me.OnSetOffsetTabRecordIIOperationCompleted
            End If
            ' The offset write's callback field is separate from the read's, so both may be
            ' pending at once without crossing events.
            Me.InvokeAsync("SetOffsetTabRecordII", New Object() {RecordNum, RecordBuff}, Me.SetOffsetTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSetOffsetTabRecordIIOperationCompleted(ByVal arg As Object)
            ' Offset write results, including any Error, are raised only to attached handlers.
            If (Not (Me.SetOffsetTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetOffsetTabRecordIICompleted(Me, New SetOffsetTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetUserTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserTabRecordII(ByVal RecordNum As UInteger, ByRef RecordBuff As USERTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reads a USERTABLEII record by RecordNum using the GetUserTabRecordII element names.
            Dim results() As Object = Me.Invoke("GetUserTabRecordII", New Object() {RecordNum})
            ' The record is taken from index 1 of the response, ahead of the error codes at 2 and
            ' 3.
            RecordBuff = CType(results(1),USERTABLEII)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUserTabRecordIIAsync(ByVal RecordNum As UInteger)
            Me.GetUserTabRecordIIAsync(RecordNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUserTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal userState As Object)
            If (Me.GetUserTabRecordIIOperationCompleted Is Nothing) Then
                Me.GetUserTabRecordIIOperationCompleted = AddressOf Me.OnGetUserTabRecordIIOperationCompleted
            End If
            ' InvokeAsync returns before the user record is fetched; the caller waits for
            ' GetUserTabRecordIICompleted.
            Me.InvokeAsync("GetUserTabRecordII", New Object() {RecordNum}, Me.GetUserTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetUserTabRecordIIOperationCompleted(ByVal arg As Object)
            ' Unobserved user-table reads are dropped when no handler is attached.
            If (Not (Me.GetUserTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserTabRecordIICompleted(Me, New GetUserTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetUserTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetUserTabRecordII(ByVal RecordNum As UInteger, ByVal RecordBuff As USERTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Writes a USERTABLEII record; the three-entry reply has ErrClass at 1 and ErrNum at
            ' 2.
            Dim results() As Object = Me.Invoke("SetUserTabRecordII", New Object() {RecordNum, RecordBuff})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetUserTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As USERTABLEII)
            ' Forwards to the full overload with userState set to Nothing.
            Me.SetUserTabRecordIIAsync(RecordNum, RecordBuff, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetUserTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As USERTABLEII, ByVal userState As Object)
            If (Me.SetUserTabRecordIIOperationCompleted Is Nothing) Then
                Me.SetUserTabRecordIIOperationCompleted = AddressOf Me.OnSetUserTabRecordIIOperationCompleted
            End If
            ' Request arguments match the blocking write, so the service sees the same message
            ' either way.
            Me.InvokeAsync("SetUserTabRecordII", New Object() {RecordNum, RecordBuff}, Me.SetUserTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSetUserTabRecordIIOperationCompleted(ByVal arg As Object)
            ' The user-table write reports completion only through SetUserTabRecordIICompleted.
            If (Not (Me.SetUserTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetUserTabRecordIICompleted(Me, New SetUserTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetMagazineTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMagazineTabRecordII(ByVal RecordNum As UInteger, ByRef RecordBuff As MAGAZINETABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Reads a MAGAZINETABLEII record by RecordNum; the incoming RecordBuff value is
            ' ignored and replaced.
            Dim results() As Object = Me.Invoke("GetMagazineTabRecordII", New Object() {RecordNum})
            ' Index 1 holds the magazine record; its cast must succeed before the error codes are
            ' assigned from 2 and 3.
            RecordBuff = CType(results(1),MAGAZINETABLEII)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMagazineTabRecordIIAsync(ByVal RecordNum As UInteger)
            Me.GetMagazineTabRecordIIAsync(RecordNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMagazineTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal userState As Object)
            If (Me.GetMagazineTabRecordIIOperationCompleted Is Nothing) Then
                Me.GetMagazineTabRecordIIOperationCompleted = AddressOf Me.OnGetMagazineTabRecordIIOperationCompleted
            End If
            ' The magazine record reaches the caller later, inside the event args built from the
            ' Results array.
            Me.InvokeAsync("GetMagazineTabRecordII", New Object() {RecordNum}, Me.GetMagazineTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetMagazineTabRecordIIOperationCompleted(ByVal arg As Object)
            ' No subscriber means the async magazine read finishes without notifying anyone.
            If (Not (Me.GetMagazineTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMagazineTabRecordIICompleted(Me, New GetMagazineTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetMagazineTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetMagazineTabRecordII(ByVal RecordNum As UInteger, ByVal RecordBuff As MAGAZINETABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends RecordNum and the MAGAZINETABLEII record; only the return value and two error
            ' codes come back.
            Dim results() As Object = Me.Invoke("SetMagazineTabRecordII", New Object() {RecordNum, RecordBuff})
            ' As in every write, ErrClass is at index 1 because no record is echoed in the reply.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetMagazineTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As MAGAZINETABLEII)
            Me.SetMagazineTabRecordIIAsync(RecordNum, RecordBuff, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetMagazineTabRecordIIAsync(ByVal RecordNum As UInteger, ByVal RecordBuff As MAGAZINETABLEII, ByVal userState As Object)
            If (Me.SetMagazineTabRecordIIOperationCompleted Is Nothing) Then
                Me.SetMagazineTabRecordIIOperationCompleted = AddressOf Me.OnSetMagazineTabRecordIIOperationCompleted
            End If
            ' Uses its own cached callback so a pending magazine write raises only
            ' SetMagazineTabRecordIICompleted.
            Me.InvokeAsync("SetMagazineTabRecordII", New Object() {RecordNum, RecordBuff}, Me.SetMagazineTabRecordIIOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSetMagazineTabRecordIIOperationCompleted(ByVal arg As Object)
            ' The magazine write outcome is lost when no handler is attached at completion time.
            If (Not (Me.SetMagazineTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged, so a handler can tell a failed
                ' magazine write from a service reply carrying an error class and number.
                RaiseEvent SetMagazineTabRecordIICompleted(Me, New SetMagazineTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
