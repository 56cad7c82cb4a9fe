' Wraps calls to a SOAP web service in the urn:OPENcontrol namespace. The operations cover process
' input, part-program lines, MDI strings, an expiry day, month and year, activation keys, custom
' events, and a monitoring channel with variables and sampling. Each operation has a blocking
' Function that calls Invoke and copies the returned object array into its ByRef outputs. Its
' Async overloads call InvokeAsync and report back through a private completion handler that
' raises a matching event. The handler delegates are stored in one field per operation the first
' time an Async overload runs, and later calls reuse them. Every blocking Function returns a
' UShort retval together with ErrClass and ErrNum outputs, so callers need all three to judge the
' outcome.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class [OPENcontrol]
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub GetProcInInputAsync(ByVal Process As UShort, ByVal userState As Object)
            ' The completion delegate is built only once and kept in this operation's own field,
            ' so repeated calls reuse one instance and the handlers of different operations never
            ' mix.
            If (Me.GetProcInInputOperationCompleted Is Nothing) Then
                Me.GetProcInInputOperationCompleted = AddressOf Me.OnGetProcInInputOperationCompleted
            End If
            ' InvokeAsync returns at once and sends the request in the background. When the
            ' response or an error arrives, the cached delegate receives an
            ' InvokeCompletedEventArgs holding the results array, the exception, the cancelled
            ' flag and this userState. A non-Nothing userState must differ from that of any call
            ' still pending, or the framework throws; it is also the token for CancelAsync.
            Me.InvokeAsync("GetProcInInput", New Object() {Process}, Me.GetProcInInputOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous GetProcInInput finishes. It is posted through the
        ''' AsyncOperation captured by InvokeAsync, so under a UI synchronization context it runs on
        ''' the thread that started the call.
        ''' </summary>
        Private Sub OnGetProcInInputOperationCompleted(ByVal arg As Object)
            ' GetProcInInputCompletedEvent is the delegate behind the GetProcInInputCompleted
            ' event and is Nothing when no handler is attached. In that case the result, including
            ' any error, is dropped without being rethrown.
            If (Not (Me.GetProcInInputCompletedEvent) Is Nothing) Then
                ' The framework passes an InvokeCompletedEventArgs as the Object argument for
                ' calls started through InvokeAsync, so this direct cast holds for calls made by
                ' this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is
                ' set or Cancelled is true, Results carries nothing usable, so handlers should
                ' check those two first.
                RaiseEvent GetProcInInputCompleted(Me, New GetProcInInputCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SndProcInpData-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SndProcInpData(ByVal Process As UShort, ByVal keyPressed As UShort, ByVal numData As UShort, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByVal arData() As Byte, ByVal arSize As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Invoke blocks until the response has been parsed. A SOAP fault surfaces as a
            ' SoapException and a transport failure as a WebException, so the ByRef outputs are
            ' only assigned when a response element came back. arData travels as base64 text, and
            ' a Nothing array goes out as a nil element because of IsNullable.
            Dim results() As Object = Me.Invoke("SndProcInpData", New Object() {Process, keyPressed, numData, arData, arSize})
            ' Invoke returns the retval at index 0, followed by the out and ref values in
            ' parameter order, so ErrClass is at 1 and ErrNum at 2. Changing the parameter order
            ' without changing these indices would swap the values or cause an
            ' InvalidCastException.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' The retval is read last but sits first in the array. A caller that inspects only
            ' this value ignores the ErrClass and ErrNum the service reported.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SndProcInpDataAsync(ByVal Process As UShort, ByVal keyPressed As UShort, ByVal numData As UShort, ByVal arData() As Byte, ByVal arSize As UShort)
            ' Passes Nothing as userState. Any number of such calls may be pending at once, but
            ' the completion event cannot tell them apart and they cannot be cancelled one by one.
            Me.SndProcInpDataAsync(Process, keyPressed, numData, arData, arSize, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SndProcInpDataAsync(ByVal Process As UShort, ByVal keyPressed As UShort, ByVal numData As UShort, ByVal arData() As Byte, ByVal arSize As UShort, ByVal userState As Object)
            ' Each operation keeps its own cached handler, so starting SndProcInpData never reuses
            ' the handler of another operation.
            If (Me.SndProcInpDataOperationCompleted Is Nothing) Then
                Me.SndProcInpDataOperationCompleted = AddressOf Me.OnSndProcInpDataOperationCompleted
            End If
            ' The five inputs go into the argument array in the same order as the synchronous
            ' call, and that order must match the method signature the attribute describes.
            Me.InvokeAsync("SndProcInpData", New Object() {Process, keyPressed, numData, arData, arSize}, Me.SndProcInpDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same forwarding rule as the other completion handlers. Its Results array has the
        ''' synchronous layout: retval, then ErrClass, then ErrNum.
        ''' </summary>
        Private Sub OnSndProcInpDataOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a finished SndProcInpData call leaves no visible trace, even
            ' when it failed.
            If (Not (Me.SndProcInpDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SndProcInpDataCompleted(Me, New SndProcInpDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetPartProgramLinesEx-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPartProgramLinesEx(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef PPLine1() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef PPLine2() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef PPLine3() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef PPLine4() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef PPLine5() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef PPLine6() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef PPLine7() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef PPLine8() As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only ProcNum is sent. The eight PPLine parameters are ByRef purely to carry results
            ' back, so any arrays the caller passes in are ignored and replaced.
            Dim results() As Object = Me.Invoke("GetPartProgramLinesEx", New Object() {ProcNum})
            ' Indices 1 to 8 hold the eight lines in response-element order. Each line arrives as
            ' decoded base64 bytes and may be Nothing when the service sends a nil element.
            PPLine1 = CType(results(1),Byte())
            PPLine2 = CType(results(2),Byte())
            PPLine3 = CType(results(3),Byte())
            PPLine4 = CType(results(4),Byte())
            PPLine5 = CType(results(5),Byte())
            PPLine6 = CType(results(6),Byte())
            PPLine7 = CType(results(7),Byte())
            PPLine8 = CType(results(8),Byte())
            ' ErrClass and ErrNum come after the eight lines, at 9 and 10, giving 11 entries in
            ' all. If an element is missing, its slot holds Nothing, and CType turns that into 0
            ' for these numeric outputs.
            ErrClass = CType(results(9),UInteger)
            ErrNum = CType(results(10),UInteger)
            ' The UShort retval at index 0 is returned only after all ten outputs have been
            ' assigned.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPartProgramLinesExAsync(ByVal ProcNum As UShort)
            ' Passes Nothing as userState, leaving the completion event with no way to match the
            ' result to a particular call.
            Me.GetPartProgramLinesExAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPartProgramLinesExAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' The first asynchronous GetPartProgramLinesEx on this instance wires up the handler.
            ' Afterwards the field is no longer Nothing, and the same delegate serves every later
            ' call.
            If (Me.GetPartProgramLinesExOperationCompleted Is Nothing) Then
                Me.GetPartProgramLinesExOperationCompleted = AddressOf Me.OnGetPartProgramLinesExOperationCompleted
            End If
            ' The asynchronous request carries just ProcNum. The eight lines only become reachable
            ' through the Results of the completion event.
            Me.InvokeAsync("GetPartProgramLinesEx", New Object() {ProcNum}, Me.GetPartProgramLinesExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The Results forwarded from here have the same 11-entry layout as the synchronous call:
        ''' retval first, then lines one to eight, then ErrClass and ErrNum.
        ''' </summary>
        Private Sub OnGetPartProgramLinesExOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPartProgramLinesExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPartProgramLinesExCompleted(Me, New GetPartProgramLinesExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetMdiStringEx-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetMdiStringEx(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal MdiString As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' MdiString is sent as a single element. Because of IsNullable, Nothing goes out as an
            ' explicit nil rather than being left out.
            Dim results() As Object = Me.Invoke("SetMdiStringEx", New Object() {ProcNum, MdiString})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetMdiStringExAsync(ByVal ProcNum As UShort, ByVal MdiString As String)
            ' Convenience overload that passes Nothing as userState.
            Me.SetMdiStringExAsync(ProcNum, MdiString, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetMdiStringExAsync(ByVal ProcNum As UShort, ByVal MdiString As String, ByVal userState As Object)
            ' Wires the SetMdiStringEx handler on first use; later calls skip this assignment.
            If (Me.SetMdiStringExOperationCompleted Is Nothing) Then
                Me.SetMdiStringExOperationCompleted = AddressOf Me.OnSetMdiStringExOperationCompleted
            End If
            ' The argument order, ProcNum then MdiString, must stay in step with the synchronous
            ' signature.
            Me.InvokeAsync("SetMdiStringEx", New Object() {ProcNum, MdiString}, Me.SetMdiStringExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetMdiStringExCompleted only when a handler is attached. Its Results hold the
        ''' retval, ErrClass and ErrNum at 0, 1 and 2.
        ''' </summary>
        Private Sub OnSetMdiStringExOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetMdiStringExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetMdiStringExCompleted(Me, New SetMdiStringExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetExpireData-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExpireData(ByRef Day As UShort, ByRef Month As UShort, ByRef Year As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' New Object(-1) {} is a zero-length array, so the request element carries no
            ' parameters. Day, Month and Year are outputs only.
            Dim results() As Object = Me.Invoke("GetExpireData", New Object(-1) {})
            ' Each date part arrives as a separate UShort at indices 1 to 3. The proxy neither
            ' combines nor checks them, so code that builds a Date from them must handle values a
            ' Date would reject.
            Day = CType(results(1),UShort)
            Month = CType(results(2),UShort)
            Year = CType(results(3),UShort)
            ErrClass = CType(results(4),UInteger)
            ErrNum = CType(results(5),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetExpireDataAsync()
            ' Passes Nothing as userState; the operation takes no other input.
            Me.GetExpireDataAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetExpireDataAsync(ByVal userState As Object)
            ' Caches the GetExpireData completion delegate on first use.
            If (Me.GetExpireDataOperationCompleted Is Nothing) Then
                Me.GetExpireDataOperationCompleted = AddressOf Me.OnGetExpireDataOperationCompleted
            End If
            ' The empty argument array matches the synchronous call, so the two paths send
            ' identical requests.
            Me.InvokeAsync("GetExpireData", New Object(-1) {}, Me.GetExpireDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a Results array holding the retval, Day, Month, Year, ErrClass and ErrNum at
        ''' indices 0 to 5.
        ''' </summary>
        Private Sub OnGetExpireDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetExpireDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetExpireDataCompleted(Me, New GetExpireDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetRemainingTime-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRemainingTime(ByRef remTime As Long, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' No inputs are sent; the response supplies the remaining-time value and the error
            ' pair.
            Dim results() As Object = Me.Invoke("GetRemainingTime", New Object(-1) {})
            ' remTime is a 64-bit signed Long, unlike the UShort and UInteger outputs elsewhere,
            ' and is passed through with no unit conversion.
            remTime = CType(results(1),Long)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRemainingTimeAsync()
            ' Convenience overload that passes Nothing as userState.
            Me.GetRemainingTimeAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRemainingTimeAsync(ByVal userState As Object)
            ' Stores the GetRemainingTime handler the first time an asynchronous call is made.
            If (Me.GetRemainingTimeOperationCompleted Is Nothing) Then
                Me.GetRemainingTimeOperationCompleted = AddressOf Me.OnGetRemainingTimeOperationCompleted
            End If
            ' Sends an empty argument array, just like the blocking version.
            Me.InvokeAsync("GetRemainingTime", New Object(-1) {}, Me.GetRemainingTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Results has four entries: retval, remTime, ErrClass and ErrNum.
        ''' </summary>
        Private Sub OnGetRemainingTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRemainingTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRemainingTimeCompleted(Me, New GetRemainingTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GenerateUserKey-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateUserKey(<System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef keyUser() As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' No inputs are sent. keyUser is an output only, so any array the caller passes in is
            ' discarded.
            Dim results() As Object = Me.Invoke("GenerateUserKey", New Object(-1) {})
            ' keyUser arrives as a list of item elements. The array itself may be nil and come
            ' back as Nothing, while the individual items are declared non-nullable.
            keyUser = CType(results(1),String())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GenerateUserKeyAsync()
            ' Convenience overload that passes Nothing as userState.
            Me.GenerateUserKeyAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GenerateUserKeyAsync(ByVal userState As Object)
            ' Caches the GenerateUserKey completion delegate on first use.
            If (Me.GenerateUserKeyOperationCompleted Is Nothing) Then
                Me.GenerateUserKeyOperationCompleted = AddressOf Me.OnGenerateUserKeyOperationCompleted
            End If
            ' The asynchronous request, like the blocking one, carries no arguments.
            Me.InvokeAsync("GenerateUserKey", New Object(-1) {}, Me.GenerateUserKeyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Results with the string array at index 1, between the retval and the error
        ''' pair.
        ''' </summary>
        Private Sub OnGenerateUserKeyOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateUserKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateUserKeyCompleted(Me, New GenerateUserKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="WriteActivationKey-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WriteActivationKey(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal OEMKey As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' OEMKey is sent as given, with Nothing sent as a nil element. Only the retval and the
            ' error pair come back, with no echo of the key.
            Dim results() As Object = Me.Invoke("WriteActivationKey", New Object() {OEMKey})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WriteActivationKeyAsync(ByVal OEMKey As String)
            ' Passes Nothing as userState.
            Me.WriteActivationKeyAsync(OEMKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteActivationKeyAsync(ByVal OEMKey As String, ByVal userState As Object)
            ' Wires the WriteActivationKey handler once per instance.
            If (Me.WriteActivationKeyOperationCompleted Is Nothing) Then
                Me.WriteActivationKeyOperationCompleted = AddressOf Me.OnWriteActivationKeyOperationCompleted
            End If
            ' The single-element argument array holds only OEMKey.
            Me.InvokeAsync("WriteActivationKey", New Object() {OEMKey}, Me.WriteActivationKeyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises WriteActivationKeyCompleted only when it has a subscriber; otherwise the outcome
        ''' is dropped.
        ''' </summary>
        Private Sub OnWriteActivationKeyOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteActivationKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WriteActivationKeyCompleted(Me, New WriteActivationKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetAvailableCustomEvents-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAvailableCustomEvents(ByVal MaxEvents As UShort, ByRef NumEvents As UShort, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef EventData() As MONCUSTOMEVENTINFO, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' MaxEvents is the only input. NumEvents and EventData come back as separate values,
            ' and the proxy does not compare NumEvents with the array length or with MaxEvents.
            Dim results() As Object = Me.Invoke("GetAvailableCustomEvents", New Object() {MaxEvents})
            ' NumEvents is a UShort taken from index 1, exactly as the service reported it.
            NumEvents = CType(results(1),UShort)
            ' EventData is built from item child elements into MONCUSTOMEVENTINFO objects by
            ' XmlSerializer. A nil array gives Nothing, which a caller should test before looping.
            EventData = CType(results(2),MONCUSTOMEVENTINFO())
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAvailableCustomEventsAsync(ByVal MaxEvents As UShort)
            ' Passes Nothing as userState.
            Me.GetAvailableCustomEventsAsync(MaxEvents, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAvailableCustomEventsAsync(ByVal MaxEvents As UShort, ByVal userState As Object)
            ' Caches the GetAvailableCustomEvents handler on first use.
            If (Me.GetAvailableCustomEventsOperationCompleted Is Nothing) Then
                Me.GetAvailableCustomEventsOperationCompleted = AddressOf Me.OnGetAvailableCustomEventsOperationCompleted
            End If
            ' The asynchronous call sends MaxEvents the same way the blocking call does.
            Me.InvokeAsync("GetAvailableCustomEvents", New Object() {MaxEvents}, Me.GetAvailableCustomEventsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Results holds the retval, NumEvents, EventData, ErrClass and ErrNum at indices 0 to 4.
        ''' </summary>
        Private Sub OnGetAvailableCustomEventsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAvailableCustomEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAvailableCustomEventsCompleted(Me, New GetAvailableCustomEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonOpenChannel-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MonOpenChannel(ByVal Synchronized As Boolean, ByRef ChannelID As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Synchronized is sent as an xsd boolean. The only data output is ChannelID.
            Dim results() As Object = Me.Invoke("MonOpenChannel", New Object() {Synchronized})
            ' ChannelID is a UInteger of the same type that MonCloseChannel, MonAddVariable,
            ' MonDeleteVariable and MonStartSampling take as their first argument.
            ChannelID = CType(results(1),UInteger)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MonOpenChannelAsync(ByVal Synchronized As Boolean)
            ' Passes Nothing as userState, so the ChannelID must be read from the event's Results
            ' without a per-call tag.
            Me.MonOpenChannelAsync(Synchronized, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MonOpenChannelAsync(ByVal Synchronized As Boolean, ByVal userState As Object)
            ' Stores the MonOpenChannel handler on first use.
            If (Me.MonOpenChannelOperationCompleted Is Nothing) Then
                Me.MonOpenChannelOperationCompleted = AddressOf Me.OnMonOpenChannelOperationCompleted
            End If
            ' The argument array holds only the Synchronized flag.
            Me.InvokeAsync("MonOpenChannel", New Object() {Synchronized}, Me.MonOpenChannelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Results holds the retval at 0, ChannelID at 1, then ErrClass and ErrNum.
        ''' </summary>
        Private Sub OnMonOpenChannelOperationCompleted(ByVal arg As Object)
            If (Not (Me.MonOpenChannelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MonOpenChannelCompleted(Me, New MonOpenChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonCloseChannel-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MonCloseChannel(ByVal ChannelID As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' ChannelID is sent back unchanged, and only the retval and the error pair are
            ' returned.
            Dim results() As Object = Me.Invoke("MonCloseChannel", New Object() {ChannelID})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MonCloseChannelAsync(ByVal ChannelID As UInteger)
            ' Passes Nothing as userState.
            Me.MonCloseChannelAsync(ChannelID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MonCloseChannelAsync(ByVal ChannelID As UInteger, ByVal userState As Object)
            ' Caches the MonCloseChannel completion delegate the first time it is needed.
            If (Me.MonCloseChannelOperationCompleted Is Nothing) Then
                Me.MonCloseChannelOperationCompleted = AddressOf Me.OnMonCloseChannelOperationCompleted
            End If
            ' The asynchronous request carries just the ChannelID.
            Me.InvokeAsync("MonCloseChannel", New Object() {ChannelID}, Me.MonCloseChannelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MonCloseChannelCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnMonCloseChannelOperationCompleted(ByVal arg As Object)
            If (Not (Me.MonCloseChannelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MonCloseChannelCompleted(Me, New MonCloseChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonAddVariable-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MonAddVariable(ByVal ChannelID As UInteger, ByVal VarDescr As MONVARDESCR, ByRef VariableID As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' VarDescr is serialized as a nested MONVARDESCR element by XmlSerializer, so that
            ' type's public members determine what goes on the wire.
            Dim results() As Object = Me.Invoke("MonAddVariable", New Object() {ChannelID, VarDescr})
            ' VariableID at index 1 is a UShort of the same type that MonDeleteVariable takes
            ' together with a ChannelID.
            VariableID = CType(results(1),UShort)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MonAddVariableAsync(ByVal ChannelID As UInteger, ByVal VarDescr As MONVARDESCR)
            ' Passes Nothing as userState.
            Me.MonAddVariableAsync(ChannelID, VarDescr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MonAddVariableAsync(ByVal ChannelID As UInteger, ByVal VarDescr As MONVARDESCR, ByVal userState As Object)
            ' Wires the MonAddVariable handler on first use.
            If (Me.MonAddVariableOperationCompleted Is Nothing) Then
                Me.MonAddVariableOperationCompleted = AddressOf Me.OnMonAddVariableOperationCompleted
            End If
            ' ChannelID and VarDescr are passed in signature order, matching the blocking call.
            Me.InvokeAsync("MonAddVariable", New Object() {ChannelID, VarDescr}, Me.MonAddVariableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Results holds the retval, VariableID, ErrClass and ErrNum in that order.
        ''' </summary>
        Private Sub OnMonAddVariableOperationCompleted(ByVal arg As Object)
            If (Not (Me.MonAddVariableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MonAddVariableCompleted(Me, New MonAddVariableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonDeleteVariable-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MonDeleteVariable(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Both ChannelID and VariableID are sent, and only the retval and the error pair come
            ' back.
            Dim results() As Object = Me.Invoke("MonDeleteVariable", New Object() {ChannelID, VariableID})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MonDeleteVariableAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort)
            ' Passes Nothing as userState.
            Me.MonDeleteVariableAsync(ChannelID, VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MonDeleteVariableAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal userState As Object)
            ' Caches the MonDeleteVariable completion delegate on first use.
            If (Me.MonDeleteVariableOperationCompleted Is Nothing) Then
                Me.MonDeleteVariableOperationCompleted = AddressOf Me.OnMonDeleteVariableOperationCompleted
            End If
            ' The argument order, ChannelID then VariableID, must match the blocking signature.
            Me.InvokeAsync("MonDeleteVariable", New Object() {ChannelID, VariableID}, Me.MonDeleteVariableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MonDeleteVariableCompleted only when a handler is attached; otherwise the result
        ''' is dropped.
        ''' </summary>
        Private Sub OnMonDeleteVariableOperationCompleted(ByVal arg As Object)
            If (Not (Me.MonDeleteVariableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MonDeleteVariableCompleted(Me, New MonDeleteVariableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonStartSampling-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MonStartSampling(ByVal ChannelID As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only ChannelID is sent. The retval, ErrClass and ErrNum come back at indices 0 to 2.
            Dim results() As Object = Me.Invoke("MonStartSampling", New Object() {ChannelID})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MonStartSamplingAsync(ByVal ChannelID As UInteger)
            ' Calls the overload that takes a userState, passing Nothing.
            Me.MonStartSamplingAsync(ChannelID, Nothing)
        End Sub
        
    End Class
    
End Namespace
