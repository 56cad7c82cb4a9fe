' Client-side SOAP calls to a remote control service in the urn:OPENcontrol namespace, covering
' MDI strings, process mode and selection, part program selection and queries, and axis origin and
' position reads. Each operation has a blocking function that calls Invoke and unpacks the
' returned object array into its ByRef outputs, and a pair of Async overloads that start
' InvokeAsync and report back through a private handler that raises a Completed event. The Async
' methods and handlers share per-operation callback fields that are filled on first async use and
' then reused. In every response array, element 0 is the retval and the following elements are the
' outputs in parameter order.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the SetProcVarDouble operation; the protocol hands it the
        ''' outcome as a plain Object, which is unpacked here into the typed event arguments.
        ''' </summary>
        Private Sub OnSetProcVarDoubleOperationCompleted(ByVal arg As Object)
            ' SetProcVarDoubleCompletedEvent is the backing delegate VB creates for the
            ' SetProcVarDoubleCompleted event, so this test skips the cast and the event-args
            ' allocation when no handler is attached.
            If (Not (Me.SetProcVarDoubleCompletedEvent) Is Nothing) Then
                ' CType throws InvalidCastException if arg is not an InvokeCompletedEventArgs, so
                ' the handler depends on being called only with that type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so the
                ' event args get the raw Results array in every outcome, including a faulted or
                ' cancelled call.
                RaiseEvent SetProcVarDoubleCompleted(Me, New SetProcVarDoubleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetMdiString-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetMdiString(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal MdiString As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Invoke serialises ProcNum and MdiString as children of a wrapped request element and
            ' blocks until the reply arrives; if Invoke throws, for example on a SOAP fault,
            ' ErrClass and ErrNum keep whatever values the caller passed in.
            Dim results() As Object = Me.Invoke("SetMdiString", New Object() {ProcNum, MdiString})
            ' results has three entries here: 0 is retval, 1 is ErrClass, 2 is ErrNum; the two
            ' error numbers come back separately from the UShort return, which does not carry
            ' them.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetMdiStringAsync(ByVal ProcNum As UShort, ByVal MdiString As String)
            ' Forwards a Nothing userState, so calls started through this overload all report the
            ' same UserState and cannot be told apart in the completed event.
            Me.SetMdiStringAsync(ProcNum, MdiString, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetMdiStringAsync(ByVal ProcNum As UShort, ByVal MdiString As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in the field, so
            ' every later SetMdiString async call on this instance reuses the same delegate.
            If (Me.SetMdiStringOperationCompleted Is Nothing) Then
                Me.SetMdiStringOperationCompleted = AddressOf Me.OnSetMdiStringOperationCompleted
            End If
            ' Only the two input values go out; ErrClass, ErrNum and the retval have no place in
            ' the async signature and reach subscribers inside the Results array. userState is
            ' also the value HttpWebClientProtocol.CancelAsync takes to cancel this call.
            Me.InvokeAsync("SetMdiString", New Object() {ProcNum, MdiString}, Me.SetMdiStringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished SetMdiString async call and turns the untyped outcome into a
        ''' SetMdiStringCompleted event.
        ''' </summary>
        Private Sub OnSetMdiStringOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetMdiStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetMdiStringCompleted(Me, New SetMdiStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetProcessMode-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetProcessMode(ByVal ProcNum As UShort, ByVal Mode As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends ProcNum and Mode; the response uses the same three-slot layout as
            ' SetMdiString, with retval at 0, ErrClass at 1 and ErrNum at 2.
            Dim results() As Object = Me.Invoke("SetProcessMode", New Object() {ProcNum, Mode})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetProcessModeAsync(ByVal ProcNum As UShort, ByVal Mode As UShort)
            ' Nothing as userState means overlapping SetProcessMode calls from this overload share
            ' one UserState value.
            Me.SetProcessModeAsync(ProcNum, Mode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetProcessModeAsync(ByVal ProcNum As UShort, ByVal Mode As UShort, ByVal userState As Object)
            ' Filled once per instance; the check keeps the field from being replaced while
            ' earlier calls still hold the first delegate.
            If (Me.SetProcessModeOperationCompleted Is Nothing) Then
                Me.SetProcessModeOperationCompleted = AddressOf Me.OnSetProcessModeOperationCompleted
            End If
            ' Mode travels as a plain UShort in the request; no range check is made on this side
            ' before sending.
            Me.InvokeAsync("SetProcessMode", New Object() {ProcNum, Mode}, Me.SetProcessModeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetProcessModeOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is subscribed, and the outcome of that call is
            ' then dropped.
            If (Not (Me.SetProcessModeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetProcessModeCompleted(Me, New SetProcessModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SelectProcess-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelectProcess(ByVal ProcNum As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' A single input and the usual three-slot reply; for example a results array of {0, 0,
            ' 0} gives a return of 0 and sets ErrClass and ErrNum to 0.
            Dim results() As Object = Me.Invoke("SelectProcess", New Object() {ProcNum})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelectProcessAsync(ByVal ProcNum As UShort)
            Me.SelectProcessAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelectProcessAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            If (Me.SelectProcessOperationCompleted Is Nothing) Then
                Me.SelectProcessOperationCompleted = AddressOf Me.OnSelectProcessOperationCompleted
            End If
            ' The argument array must list inputs in the same order as the synchronous call, here
            ' just ProcNum.
            Me.InvokeAsync("SelectProcess", New Object() {ProcNum}, Me.SelectProcessOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelectProcessOperationCompleted(ByVal arg As Object)
            If (Not (Me.SelectProcessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SelectProcessCompleted(Me, New SelectProcessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetSelectedProcess-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSelectedProcess(ByRef ProcNum As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' New Object(-1) {} is an empty array (upper bound -1), so the request element has no
            ' children; ProcNum is ByRef purely as an output, and any value the caller passes in
            ' is neither sent nor kept.
            Dim results() As Object = Me.Invoke("GetSelectedProcess", New Object(-1) {})
            ' Because ProcNum is an output, the error fields move one slot along: 1 is ProcNum, 2
            ' is ErrClass, 3 is ErrNum.
            ProcNum = CType(results(1),UShort)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSelectedProcessAsync()
            ' With no inputs, userState is the only argument, and this overload fixes it to
            ' Nothing.
            Me.GetSelectedProcessAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSelectedProcessAsync(ByVal userState As Object)
            If (Me.GetSelectedProcessOperationCompleted Is Nothing) Then
                Me.GetSelectedProcessOperationCompleted = AddressOf Me.OnGetSelectedProcessOperationCompleted
            End If
            ' Sends the same empty argument array as the synchronous call; the selected process
            ' number only comes back through the completed event's Results.
            Me.InvokeAsync("GetSelectedProcess", New Object(-1) {}, Me.GetSelectedProcessOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSelectedProcessOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSelectedProcessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive ProcNum inside Results, at the same index the synchronous
                ' call reads it from.
                RaiseEvent GetSelectedProcessCompleted(Me, New GetSelectedProcessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SelectProcAxis-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelectProcAxis(ByVal ProcNum As UShort, ByVal AxisName As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' AxisName is a single Byte, which XmlSerializer writes as an xs:unsignedByte value
            ' rather than as a character or string.
            Dim results() As Object = Me.Invoke("SelectProcAxis", New Object() {ProcNum, AxisName})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelectProcAxisAsync(ByVal ProcNum As UShort, ByVal AxisName As Byte)
            ' Both inputs are forwarded unchanged along with a Nothing userState.
            Me.SelectProcAxisAsync(ProcNum, AxisName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelectProcAxisAsync(ByVal ProcNum As UShort, ByVal AxisName As Byte, ByVal userState As Object)
            If (Me.SelectProcAxisOperationCompleted Is Nothing) Then
                Me.SelectProcAxisOperationCompleted = AddressOf Me.OnSelectProcAxisOperationCompleted
            End If
            ' Input order ProcNum then AxisName has to match the synchronous request, because the
            ' array is serialised positionally.
            Me.InvokeAsync("SelectProcAxis", New Object() {ProcNum, AxisName}, Me.SelectProcAxisOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelectProcAxisOperationCompleted(ByVal arg As Object)
            If (Not (Me.SelectProcAxisCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SelectProcAxisCompleted(Me, New SelectProcAxisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SelectPartProgram-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelectPartProgram(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PPName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' IsNullable on PPName means a Nothing name is sent as an element marked xsi:nil
            ' instead of being left out of the request.
            Dim results() As Object = Me.Invoke("SelectPartProgram", New Object() {ProcNum, PPName})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelectPartProgramAsync(ByVal ProcNum As UShort, ByVal PPName As String)
            ' PPName is passed through as given, including Nothing, which is then serialised as a
            ' nil element.
            Me.SelectPartProgramAsync(ProcNum, PPName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelectPartProgramAsync(ByVal ProcNum As UShort, ByVal PPName As String, ByVal userState As Object)
            If (Me.SelectPartProgramOperationCompleted Is Nothing) Then
                Me.SelectPartProgramOperationCompleted = AddressOf Me.OnSelectPartProgramOperationCompleted
            End If
            ' The part program name goes out as the second child of the wrapped request element,
            ' after ProcNum.
            Me.InvokeAsync("SelectPartProgram", New Object() {ProcNum, PPName}, Me.SelectPartProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelectPartProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.SelectPartProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SelectPartProgramCompleted(Me, New SelectPartProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SelectPartProgramFromDrive-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelectPartProgramFromDrive(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PPName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Request and response layout match SelectPartProgram exactly; only the operation name
            ' given to Invoke and the response element name differ.
            Dim results() As Object = Me.Invoke("SelectPartProgramFromDrive", New Object() {ProcNum, PPName})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelectPartProgramFromDriveAsync(ByVal ProcNum As UShort, ByVal PPName As String)
            Me.SelectPartProgramFromDriveAsync(ProcNum, PPName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelectPartProgramFromDriveAsync(ByVal ProcNum As UShort, ByVal PPName As String, ByVal userState As Object)
            If (Me.SelectPartProgramFromDriveOperationCompleted Is Nothing) Then
                Me.SelectPartProgramFromDriveOperationCompleted = AddressOf Me.OnSelectPartProgramFromDriveOperationCompleted
            End If
            ' Uses its own callback field and completion handler, so it never raises
            ' SelectPartProgramCompleted even though the arguments are identical.
            Me.InvokeAsync("SelectPartProgramFromDrive", New Object() {ProcNum, PPName}, Me.SelectPartProgramFromDriveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelectPartProgramFromDriveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SelectPartProgramFromDriveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SelectPartProgramFromDriveCompleted(Me, New SelectPartProgramFromDriveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetActivePartProgram-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActivePartProgram(ByVal ProcNum As UShort, ByRef Level As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef Main As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef [Sub] As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only ProcNum is sent; Level, Main and Sub are outputs filled from slots 1 to 3,
            ' which moves ErrClass and ErrNum to 4 and 5.
            Dim results() As Object = Me.Invoke("GetActivePartProgram", New Object() {ProcNum})
            Level = CType(results(1),UShort)
            ' Main and Sub are nullable elements, so either can come back as Nothing when the
            ' response marks it nil.
            Main = CType(results(2),String)
            ' The brackets let Sub, a VB keyword, serve as a parameter name; the XML element is
            ' still named Sub.
            [Sub] = CType(results(3),String)
            ErrClass = CType(results(4),UInteger)
            ErrNum = CType(results(5),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetActivePartProgramAsync(ByVal ProcNum As UShort)
            Me.GetActivePartProgramAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetActivePartProgramAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            If (Me.GetActivePartProgramOperationCompleted Is Nothing) Then
                Me.GetActivePartProgramOperationCompleted = AddressOf Me.OnGetActivePartProgramOperationCompleted
            End If
            ' Level, Main and Sub are left out of the async signature; they reach subscribers in
            ' the six-entry Results array.
            Me.InvokeAsync("GetActivePartProgram", New Object() {ProcNum}, Me.GetActivePartProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActivePartProgramOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActivePartProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActivePartProgramCompleted(Me, New GetActivePartProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetActivePartProgramFullPath-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActivePartProgramFullPath(ByVal ProcNum As UShort, ByRef Level As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef Main As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef [Sub] As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Same six-entry layout as GetActivePartProgram, read in the same order: retval,
            ' Level, Main, Sub, ErrClass, ErrNum.
            Dim results() As Object = Me.Invoke("GetActivePartProgramFullPath", New Object() {ProcNum})
            Level = CType(results(1),UShort)
            Main = CType(results(2),String)
            [Sub] = CType(results(3),String)
            ErrClass = CType(results(4),UInteger)
            ErrNum = CType(results(5),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetActivePartProgramFullPathAsync(ByVal ProcNum As UShort)
            Me.GetActivePartProgramFullPathAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetActivePartProgramFullPathAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            If (Me.GetActivePartProgramFullPathOperationCompleted Is Nothing) Then
                Me.GetActivePartProgramFullPathOperationCompleted = AddressOf Me.OnGetActivePartProgramFullPathOperationCompleted
            End If
            ' Only ProcNum goes out; the remote side fills every other value.
            Me.InvokeAsync("GetActivePartProgramFullPath", New Object() {ProcNum}, Me.GetActivePartProgramFullPathOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActivePartProgramFullPathOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActivePartProgramFullPathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActivePartProgramFullPathCompleted(Me, New GetActivePartProgramFullPathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetPartProgramLines-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPartProgramLines(ByVal ProcNum As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef PPLine1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef PPLine2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef PPLine3 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef PPLine4 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef PPLine5 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef PPLine6 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef PPLine7 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef PPLine8 As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The response holds eleven entries: retval at 0, PPLine1 to PPLine8 at 1 to 8,
            ' ErrClass at 9 and ErrNum at 10; each line may be Nothing because each is marked
            ' nullable.
            Dim results() As Object = Me.Invoke("GetPartProgramLines", New Object() {ProcNum})
            PPLine1 = CType(results(1),String)
            PPLine2 = CType(results(2),String)
            PPLine3 = CType(results(3),String)
            PPLine4 = CType(results(4),String)
            PPLine5 = CType(results(5),String)
            PPLine6 = CType(results(6),String)
            PPLine7 = CType(results(7),String)
            PPLine8 = CType(results(8),String)
            ' These two indexes depend on there being exactly eight line outputs before them;
            ' adding or removing a line output would shift both and the casts would read the wrong
            ' values.
            ErrClass = CType(results(9),UInteger)
            ErrNum = CType(results(10),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPartProgramLinesAsync(ByVal ProcNum As UShort)
            Me.GetPartProgramLinesAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPartProgramLinesAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            If (Me.GetPartProgramLinesOperationCompleted Is Nothing) Then
                Me.GetPartProgramLinesOperationCompleted = AddressOf Me.OnGetPartProgramLinesOperationCompleted
            End If
            ' The eight lines come back only through Results, at the same indexes 1 to 8 that the
            ' synchronous call reads.
            Me.InvokeAsync("GetPartProgramLines", New Object() {ProcNum}, Me.GetPartProgramLinesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPartProgramLinesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPartProgramLinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPartProgramLinesCompleted(Me, New GetPartProgramLinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetAxOriginNum-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAxOriginNum(ByVal ProcNum As UShort, ByRef AxesNum As UShort, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef AxOriginNum() As AXORIGNUM, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' AxesNum is both sent and received: its incoming value goes out in the request, then
            ' it is overwritten from results(1).
            Dim results() As Object = Me.Invoke("GetAxOriginNum", New Object() {ProcNum, AxesNum})
            AxesNum = CType(results(1),UShort)
            ' The array is taken as deserialised from repeated item elements; its length comes
            ' from the response and not from AxesNum, and the whole array can be Nothing because
            ' the outer element is nullable.
            AxOriginNum = CType(results(2),AXORIGNUM())
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAxOriginNumAsync(ByVal ProcNum As UShort, ByVal AxesNum As UShort)
            ' AxesNum is ByVal in the async forms, so the updated count can only come back through
            ' the completed event.
            Me.GetAxOriginNumAsync(ProcNum, AxesNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAxOriginNumAsync(ByVal ProcNum As UShort, ByVal AxesNum As UShort, ByVal userState As Object)
            If (Me.GetAxOriginNumOperationCompleted Is Nothing) Then
                Me.GetAxOriginNumOperationCompleted = AddressOf Me.OnGetAxOriginNumOperationCompleted
            End If
            ' AxesNum goes into the request exactly as in the synchronous call, so the server sees
            ' the same inputs either way.
            Me.InvokeAsync("GetAxOriginNum", New Object() {ProcNum, AxesNum}, Me.GetAxOriginNumOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAxOriginNumOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAxOriginNumCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAxOriginNumCompleted(Me, New GetAxOriginNumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetAxesPosition-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAxesPosition(ByVal ProcNum As UShort, ByVal AxisName As Byte, ByVal [Select] As UShort, ByRef NumAxis As UShort, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef IntPos() As GETINTDATA, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Four inputs go out in the order ProcNum, AxisName, Select, NumAxis; NumAxis is sent
            ' and then overwritten from results(1), and IntPos comes from results(2).
            Dim results() As Object = Me.Invoke("GetAxesPosition", New Object() {ProcNum, AxisName, [Select], NumAxis})
            NumAxis = CType(results(1),UShort)
            ' Like AxOriginNum, IntPos is sized by the response and may be Nothing, so its length
            ' need not equal the NumAxis value sent.
            IntPos = CType(results(2),GETINTDATA())
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAxesPositionAsync(ByVal ProcNum As UShort, ByVal AxisName As Byte, ByVal [Select] As UShort, ByVal NumAxis As UShort)
            ' All four inputs, including NumAxis, are forwarded along with a Nothing userState.
            Me.GetAxesPositionAsync(ProcNum, AxisName, [Select], NumAxis, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAxesPositionAsync(ByVal ProcNum As UShort, ByVal AxisName As Byte, ByVal [Select] As UShort, ByVal NumAxis As UShort, ByVal userState As Object)
            If (Me.GetAxesPositionOperationCompleted Is Nothing) Then
                Me.GetAxesPositionOperationCompleted = AddressOf Me.OnGetAxesPositionOperationCompleted
            End If
            ' The argument array keeps the synchronous order; swapping AxisName and Select would
            ' still serialise, but under the wrong element names for their positions.
            Me.InvokeAsync("GetAxesPosition", New Object() {ProcNum, AxisName, [Select], NumAxis}, Me.GetAxesPositionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAxesPositionOperationCompleted(ByVal arg As Object)
            ' When handlers are attached, the returned NumAxis and IntPos reach them in Results at
            ' slots 1 and 2, beside the retval at 0.
            If (Not (Me.GetAxesPositionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAxesPositionCompleted(Me, New GetAxesPositionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
