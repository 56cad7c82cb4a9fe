' Exposes operations of the urn:OPENcontrol SOAP service as proxy methods, each offered as a
' blocking function and as a pair of event-based asynchronous overloads. A blocking function packs
' its input arguments into an object array in declaration order and calls the inherited Invoke by
' operation name. It then unpacks the returned array: element zero becomes the UShort return
' value, and the remaining elements are copied in order into the ByRef outputs. Each pair of Async
' overloads shares one completion delegate per operation, created on first use, stored in a field
' and handed to InvokeAsync. When a call finishes, the matching private On...OperationCompleted
' handler wraps the generic completion data in an operation-specific event-args object and raises
' the matching Completed event, but only if a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the asynchronous ToolLoad call. ToolLoadCompletedEvent is the
        ''' delegate field Visual Basic generates behind the ToolLoadCompleted event, so it is
        ''' Nothing while no handler is attached.
        ''' </summary>
        Private Sub OnToolLoadOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, nothing is built or raised, so the outcome of the call,
            ' including any error, is dropped without notice.
            If (Not (Me.ToolLoadCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object to fit the callback delegate that InvokeAsync
                ' takes, so it is cast back to the completion arguments the protocol passes in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler
                ' must check Error and Cancelled before trusting the results.
                RaiseEvent ToolLoadCompleted(Me, New ToolLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ToolUnload-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToolUnload(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal Pocket As Short, ByVal Position As Short, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends the request and blocks until the response arrives. The string must equal this
            ' function's name, because Invoke finds the SOAP settings from the attribute by method
            ' name. Only the four inputs go out, because ByRef outputs travel only in the
            ' response. A SOAP fault or a transport failure throws here, so ErrClass and ErrNum
            ' keep whatever the caller passed in.
            Dim results() As Object = Me.Invoke("ToolUnload", New Object() {ToolIndex, Magazine, Pocket, Position})
            ' The response array is ordered retval, ErrClass, ErrNum, so index 1 is ErrClass and
            ' index 2 is ErrNum. CType from Object converts rather than strictly unboxing, so a
            ' value out of range for UInt32 raises OverflowException.
            ErrClass = CType(results(1),UInt32)
            ErrNum = CType(results(2),UInt32)
            ' The status at index 0 is returned only after both outputs have been written.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ToolUnloadAsync(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal Pocket As Short, ByVal Position As Short)
            ' Passes Nothing as userState, so the completion handler cannot tell this call apart
            ' from other calls made without state.
            Me.ToolUnloadAsync(ToolIndex, Magazine, Pocket, Position, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ToolUnloadAsync(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal Pocket As Short, ByVal Position As Short, ByVal userState As Object)
            ' The delegate is created on the first async call and then kept, so every later call
            ' reuses the same instance instead of allocating a new one.
            If (Me.ToolUnloadOperationCompleted Is Nothing) Then
                Me.ToolUnloadOperationCompleted = AddressOf Me.OnToolUnloadOperationCompleted
            End If
            ' Returns without waiting for the response. The inputs are packed in the same order as
            ' in the blocking ToolUnload, and userState travels with the call so it comes back in
            ' the completion arguments.
            Me.InvokeAsync("ToolUnload", New Object() {ToolIndex, Magazine, Pocket, Position}, Me.ToolUnloadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ToolUnloadCompleted once an async ToolUnload finishes. The forwarded Results
        ''' array has the same retval, ErrClass, ErrNum layout as in the blocking call.
        ''' </summary>
        Private Sub OnToolUnloadOperationCompleted(ByVal arg As Object)
            If (Not (Me.ToolUnloadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ToolUnloadCompleted(Me, New ToolUnloadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="PocketSearch-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PocketSearch(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal StartPocket As Short, ByVal Direction As Short, ByRef Pocket As Short, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' StartPocket and Direction are sent, but Pocket is an output and is not sent. The
            ' response holds four elements.
            Dim results() As Object = Me.Invoke("PocketSearch", New Object() {ToolIndex, Magazine, StartPocket, Direction})
            ' The layout is retval, Pocket, ErrClass, ErrNum, so the extra output at index 1
            ' pushes the error pair to indexes 2 and 3. This differs from operations that have no
            ' extra output.
            Pocket = CType(results(1),Short)
            ErrClass = CType(results(2),UInt32)
            ErrNum = CType(results(3),UInt32)
            ' The return value at index 0 is read last, after all three outputs have been written.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PocketSearchAsync(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal StartPocket As Short, ByVal Direction As Short)
            ' Forwards with a Nothing userState.
            Me.PocketSearchAsync(ToolIndex, Magazine, StartPocket, Direction, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PocketSearchAsync(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal StartPocket As Short, ByVal Direction As Short, ByVal userState As Object)
            ' Creates the PocketSearch completion delegate only once, on the first async call.
            If (Me.PocketSearchOperationCompleted Is Nothing) Then
                Me.PocketSearchOperationCompleted = AddressOf Me.OnPocketSearchOperationCompleted
            End If
            ' The async request carries the same four inputs as the blocking call. Pocket is
            ' obtained only from the completion arguments.
            Me.InvokeAsync("PocketSearch", New Object() {ToolIndex, Magazine, StartPocket, Direction}, Me.PocketSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PocketSearchCompleted with the four-element result array when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnPocketSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.PocketSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PocketSearchCompleted(Me, New PocketSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="PocketClosest-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PocketClosest(ByVal Magazine As Short, ByVal ActualPocket As Short, ByVal Pocket1 As Short, ByVal Pocket2 As Short, ByRef Direction As Short, ByRef Pocket As Short, ByRef HorizontalDistance As Short, ByRef VerticalDistance As Short, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Four values go out even though the function has ten parameters. The six ByRef
            ' parameters are filled only from the response.
            Dim results() As Object = Me.Invoke("PocketClosest", New Object() {Magazine, ActualPocket, Pocket1, Pocket2})
            ' The response has seven elements: 0 retval, 1 Direction, 2 Pocket, 3
            ' HorizontalDistance, 4 VerticalDistance, 5 ErrClass, 6 ErrNum. Direction is an output
            ' here, while PocketSearch sends it as an input.
            Direction = CType(results(1),Short)
            Pocket = CType(results(2),Short)
            HorizontalDistance = CType(results(3),Short)
            VerticalDistance = CType(results(4),Short)
            ' The error pair comes last, at indexes 5 and 6, after the four positional outputs.
            ' Inserting a new output before them would shift both indexes.
            ErrClass = CType(results(5),UInt32)
            ErrNum = CType(results(6),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PocketClosestAsync(ByVal Magazine As Short, ByVal ActualPocket As Short, ByVal Pocket1 As Short, ByVal Pocket2 As Short)
            ' Forwards with a Nothing userState.
            Me.PocketClosestAsync(Magazine, ActualPocket, Pocket1, Pocket2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PocketClosestAsync(ByVal Magazine As Short, ByVal ActualPocket As Short, ByVal Pocket1 As Short, ByVal Pocket2 As Short, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.PocketClosestOperationCompleted Is Nothing) Then
                Me.PocketClosestOperationCompleted = AddressOf Me.OnPocketClosestOperationCompleted
            End If
            ' Sends Magazine, ActualPocket, Pocket1 and Pocket2 only. The four positional results
            ' become available through the completion event.
            Me.InvokeAsync("PocketClosest", New Object() {Magazine, ActualPocket, Pocket1, Pocket2}, Me.PocketClosestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PocketClosestCompleted with the seven-element result array, or does nothing if no
        ''' handler is attached.
        ''' </summary>
        Private Sub OnPocketClosestOperationCompleted(ByVal arg As Object)
            If (Not (Me.PocketClosestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PocketClosestCompleted(Me, New PocketClosestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="PocketNearest-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PocketNearest(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal ActualPocket As Short, ByRef Pocket As Short, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Three inputs go out. The caller's current Pocket value is not sent.
            Dim results() As Object = Me.Invoke("PocketNearest", New Object() {ToolIndex, Magazine, ActualPocket})
            ' The layout is retval, Pocket, ErrClass, ErrNum, the same as in PocketSearch.
            Pocket = CType(results(1),Short)
            ErrClass = CType(results(2),UInt32)
            ErrNum = CType(results(3),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PocketNearestAsync(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal ActualPocket As Short)
            ' Forwards with a Nothing userState.
            Me.PocketNearestAsync(ToolIndex, Magazine, ActualPocket, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PocketNearestAsync(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal ActualPocket As Short, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.PocketNearestOperationCompleted Is Nothing) Then
                Me.PocketNearestOperationCompleted = AddressOf Me.OnPocketNearestOperationCompleted
            End If
            ' The inputs are packed in the same order as in the blocking PocketNearest.
            Me.InvokeAsync("PocketNearest", New Object() {ToolIndex, Magazine, ActualPocket}, Me.PocketNearestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PocketNearestCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnPocketNearestOperationCompleted(ByVal arg As Object)
            If (Not (Me.PocketNearestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PocketNearestCompleted(Me, New PocketNearestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ToolLife-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToolLife(ByVal ToolIndex As Short, ByVal Value As Double, ByRef RemLife As Double, ByRef ToolStatus As Short, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Value is sent as a Double. RemLife and ToolStatus come back at indexes 1 and 2,
            ' which puts ErrClass and ErrNum at 3 and 4.
            Dim results() As Object = Me.Invoke("ToolLife", New Object() {ToolIndex, Value})
            ' RemLife is converted to Double and ToolStatus to Short, matching their declared
            ' types.
            RemLife = CType(results(1),Double)
            ToolStatus = CType(results(2),Short)
            ErrClass = CType(results(3),UInt32)
            ErrNum = CType(results(4),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ToolLifeAsync(ByVal ToolIndex As Short, ByVal Value As Double)
            ' Forwards with a Nothing userState.
            Me.ToolLifeAsync(ToolIndex, Value, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ToolLifeAsync(ByVal ToolIndex As Short, ByVal Value As Double, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.ToolLifeOperationCompleted Is Nothing) Then
                Me.ToolLifeOperationCompleted = AddressOf Me.OnToolLifeOperationCompleted
            End If
            ' Sends ToolIndex and Value, in the same order as the blocking ToolLife.
            Me.InvokeAsync("ToolLife", New Object() {ToolIndex, Value}, Me.ToolLifeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ToolLifeCompleted with the five-element result array when a handler is attached.
        ''' </summary>
        Private Sub OnToolLifeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ToolLifeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ToolLifeCompleted(Me, New ToolLifeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LoadTableFromFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTableFromFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal AuxFileName As String, ByVal TableType As UShort, ByVal Param1 As UShort, ByVal Param2 As UShort, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The two file names are sent even when they are Nothing. The IsNullable element
            ' attributes make the serializer write them as nil elements instead of leaving them
            ' out. The three UShort values follow in order.
            Dim results() As Object = Me.Invoke("LoadTableFromFile", New Object() {FileName, AuxFileName, TableType, Param1, Param2})
            ' Only the error pair comes back, at indexes 1 and 2.
            ErrClass = CType(results(1),UInt32)
            ErrNum = CType(results(2),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadTableFromFileAsync(ByVal FileName As String, ByVal AuxFileName As String, ByVal TableType As UShort, ByVal Param1 As UShort, ByVal Param2 As UShort)
            ' Forwards with a Nothing userState.
            Me.LoadTableFromFileAsync(FileName, AuxFileName, TableType, Param1, Param2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadTableFromFileAsync(ByVal FileName As String, ByVal AuxFileName As String, ByVal TableType As UShort, ByVal Param1 As UShort, ByVal Param2 As UShort, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.LoadTableFromFileOperationCompleted Is Nothing) Then
                Me.LoadTableFromFileOperationCompleted = AddressOf Me.OnLoadTableFromFileOperationCompleted
            End If
            ' The async form takes no attribute on its parameters, but the serializer still
            ' follows the attributed blocking function's signature, found by the operation name.
            Me.InvokeAsync("LoadTableFromFile", New Object() {FileName, AuxFileName, TableType, Param1, Param2}, Me.LoadTableFromFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LoadTableFromFileCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnLoadTableFromFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadTableFromFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadTableFromFileCompleted(Me, New LoadTableFromFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MagConfigurePockets-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MagConfigurePockets(ByVal magNum As Short, ByVal fPocket As Short, ByVal lPocket As Short, ByVal pockType As Short, ByVal rndPock As Short, ByVal nearCfg As Short, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' All six configuration values are inputs and none are sent back, so the response is
            ' only retval, ErrClass, ErrNum.
            Dim results() As Object = Me.Invoke("MagConfigurePockets", New Object() {magNum, fPocket, lPocket, pockType, rndPock, nearCfg})
            ErrClass = CType(results(1),UInt32)
            ErrNum = CType(results(2),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MagConfigurePocketsAsync(ByVal magNum As Short, ByVal fPocket As Short, ByVal lPocket As Short, ByVal pockType As Short, ByVal rndPock As Short, ByVal nearCfg As Short)
            ' Forwards with a Nothing userState.
            Me.MagConfigurePocketsAsync(magNum, fPocket, lPocket, pockType, rndPock, nearCfg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MagConfigurePocketsAsync(ByVal magNum As Short, ByVal fPocket As Short, ByVal lPocket As Short, ByVal pockType As Short, ByVal rndPock As Short, ByVal nearCfg As Short, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.MagConfigurePocketsOperationCompleted Is Nothing) Then
                Me.MagConfigurePocketsOperationCompleted = AddressOf Me.OnMagConfigurePocketsOperationCompleted
            End If
            ' The six values are packed in the same order as in the blocking call. A different
            ' order would bind each value to the wrong request element.
            Me.InvokeAsync("MagConfigurePockets", New Object() {magNum, fPocket, lPocket, pockType, rndPock, nearCfg}, Me.MagConfigurePocketsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises MagConfigurePocketsCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnMagConfigurePocketsOperationCompleted(ByVal arg As Object)
            If (Not (Me.MagConfigurePocketsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MagConfigurePocketsCompleted(Me, New MagConfigurePocketsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="Cycle-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cycle(ByVal ProcNum As UShort, ByVal Cmd As UShort, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Cycle, SyncroCycle, Reset, Hold, SetFeedManOver and SetFeedRateOver all take a
            ' UShort ProcNum first. Each returns only the retval, ErrClass, ErrNum triple.
            Dim results() As Object = Me.Invoke("Cycle", New Object() {ProcNum, Cmd})
            ErrClass = CType(results(1),UInt32)
            ErrNum = CType(results(2),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CycleAsync(ByVal ProcNum As UShort, ByVal Cmd As UShort)
            ' Forwards with a Nothing userState.
            Me.CycleAsync(ProcNum, Cmd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CycleAsync(ByVal ProcNum As UShort, ByVal Cmd As UShort, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.CycleOperationCompleted Is Nothing) Then
                Me.CycleOperationCompleted = AddressOf Me.OnCycleOperationCompleted
            End If
            ' Sends ProcNum and Cmd, in the same order as the blocking Cycle.
            Me.InvokeAsync("Cycle", New Object() {ProcNum, Cmd}, Me.CycleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CycleCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnCycleOperationCompleted(ByVal arg As Object)
            If (Not (Me.CycleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CycleCompleted(Me, New CycleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SyncroCycle-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SyncroCycle(ByVal ProcNum As UShort, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends a single-element array holding only ProcNum.
            Dim results() As Object = Me.Invoke("SyncroCycle", New Object() {ProcNum})
            ErrClass = CType(results(1),UInt32)
            ErrNum = CType(results(2),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SyncroCycleAsync(ByVal ProcNum As UShort)
            ' Forwards with a Nothing userState.
            Me.SyncroCycleAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SyncroCycleAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.SyncroCycleOperationCompleted Is Nothing) Then
                Me.SyncroCycleOperationCompleted = AddressOf Me.OnSyncroCycleOperationCompleted
            End If
            ' Sends only ProcNum. The outcome arrives through SyncroCycleCompleted.
            Me.InvokeAsync("SyncroCycle", New Object() {ProcNum}, Me.SyncroCycleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SyncroCycleCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSyncroCycleOperationCompleted(ByVal arg As Object)
            If (Not (Me.SyncroCycleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SyncroCycleCompleted(Me, New SyncroCycleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="Reset-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Reset(ByVal ProcNum As UShort, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends only ProcNum. A fault throws before the error outputs are assigned.
            Dim results() As Object = Me.Invoke("Reset", New Object() {ProcNum})
            ErrClass = CType(results(1),UInt32)
            ErrNum = CType(results(2),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ResetAsync(ByVal ProcNum As UShort)
            ' Forwards with a Nothing userState.
            Me.ResetAsync(ProcNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResetAsync(ByVal ProcNum As UShort, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.ResetOperationCompleted Is Nothing) Then
                Me.ResetOperationCompleted = AddressOf Me.OnResetOperationCompleted
            End If
            ' Sends only ProcNum. The outcome arrives through ResetCompleted.
            Me.InvokeAsync("Reset", New Object() {ProcNum}, Me.ResetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ResetCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnResetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ResetCompleted(Me, New ResetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="Hold-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Hold(ByVal ProcNum As UShort, ByVal Cmd As UShort, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Has the same shape as Cycle: ProcNum and Cmd go out, and retval, ErrClass, ErrNum
            ' come back.
            Dim results() As Object = Me.Invoke("Hold", New Object() {ProcNum, Cmd})
            ErrClass = CType(results(1),UInt32)
            ErrNum = CType(results(2),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HoldAsync(ByVal ProcNum As UShort, ByVal Cmd As UShort)
            ' Forwards with a Nothing userState.
            Me.HoldAsync(ProcNum, Cmd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HoldAsync(ByVal ProcNum As UShort, ByVal Cmd As UShort, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.HoldOperationCompleted Is Nothing) Then
                Me.HoldOperationCompleted = AddressOf Me.OnHoldOperationCompleted
            End If
            ' Sends ProcNum and Cmd, in the same order as the blocking Hold.
            Me.InvokeAsync("Hold", New Object() {ProcNum, Cmd}, Me.HoldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises HoldCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnHoldOperationCompleted(ByVal arg As Object)
            If (Not (Me.HoldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HoldCompleted(Me, New HoldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetFeedManOver-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetFeedManOver(ByVal ProcNum As UShort, ByVal FeedManOver As UShort, ByVal Direction As UShort, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Three UShort inputs go out, in the order ProcNum, FeedManOver, Direction.
            Dim results() As Object = Me.Invoke("SetFeedManOver", New Object() {ProcNum, FeedManOver, Direction})
            ErrClass = CType(results(1),UInt32)
            ErrNum = CType(results(2),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetFeedManOverAsync(ByVal ProcNum As UShort, ByVal FeedManOver As UShort, ByVal Direction As UShort)
            ' Forwards with a Nothing userState.
            Me.SetFeedManOverAsync(ProcNum, FeedManOver, Direction, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetFeedManOverAsync(ByVal ProcNum As UShort, ByVal FeedManOver As UShort, ByVal Direction As UShort, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.SetFeedManOverOperationCompleted Is Nothing) Then
                Me.SetFeedManOverOperationCompleted = AddressOf Me.OnSetFeedManOverOperationCompleted
            End If
            ' The three inputs are packed in the same order as in the blocking SetFeedManOver.
            Me.InvokeAsync("SetFeedManOver", New Object() {ProcNum, FeedManOver, Direction}, Me.SetFeedManOverOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetFeedManOverCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSetFeedManOverOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetFeedManOverCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetFeedManOverCompleted(Me, New SetFeedManOverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetFeedRateOver-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetFeedRateOver(ByVal ProcNum As UShort, ByVal FeedRateOver As UShort, ByRef ErrClass As UInt32, ByRef ErrNum As UInt32) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends ProcNum and FeedRateOver. Only the error pair comes back alongside the retval.
            Dim results() As Object = Me.Invoke("SetFeedRateOver", New Object() {ProcNum, FeedRateOver})
            ErrClass = CType(results(1),UInt32)
            ErrNum = CType(results(2),UInt32)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetFeedRateOverAsync(ByVal ProcNum As UShort, ByVal FeedRateOver As UShort)
            ' Forwards with a Nothing userState.
            Me.SetFeedRateOverAsync(ProcNum, FeedRateOver, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetFeedRateOverAsync(ByVal ProcNum As UShort, ByVal FeedRateOver As UShort, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.SetFeedRateOverOperationCompleted Is Nothing) Then
                Me.SetFeedRateOverOperationCompleted = AddressOf Me.OnSetFeedRateOverOperationCompleted
            End If
            ' Sends the two inputs in the same order as the blocking SetFeedRateOver.
            Me.InvokeAsync("SetFeedRateOver", New Object() {ProcNum, FeedRateOver}, Me.SetFeedRateOverOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetFeedRateOverCompleted when a handler is attached. Like every handler here, it
        ''' drops the outcome when no handler is attached.
        ''' </summary>
        Private Sub OnSetFeedRateOverOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetFeedRateOverCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetFeedRateOverCompleted(Me, New SetFeedRateOverCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
