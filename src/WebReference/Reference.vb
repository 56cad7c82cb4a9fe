' Wraps a remote SOAP service as a client proxy class, plus two XML-mapped classes that carry
' structured results. Each operation has a blocking form and an Async form. The blocking form
' calls Invoke and unpacks the returned object array into a UShort return value and ByRef outputs.
' The Async form calls InvokeAsync and later raises a matching Completed event. Every Async form
' follows one path: a per-operation SendOrPostCallback field is filled on first use, the base
' class calls it when the response arrives, and the handler wraps the base
' InvokeCompletedEventArgs in an operation-specific args object. Every operation also reports an
' ErrClass and ErrNum pair beside its return value.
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
        ''' Completion delegate cached for MonStartSamplingAsync. It stays Nothing until the first
        ''' call of that method, and the same instance is reused on every later call. Each of the
        ''' fields below keeps the same rule for its own operation.
        ''' </summary>
        Private MonStartSamplingOperationCompleted As System.Threading.SendOrPostCallback

        Private MonStopSamplingOperationCompleted As System.Threading.SendOrPostCallback

        Private MonGetVariableOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Kept apart from the MonGetVariable field above, so the two operations route to different
        ''' handlers and raise different events.
        ''' </summary>
        Private MonGetVariableSOperationCompleted As System.Threading.SendOrPostCallback

        Private MonGetDryRunOperationCompleted As System.Threading.SendOrPostCallback

        Private MonGetMovOperationCompleted As System.Threading.SendOrPostCallback

        Private GetDriveBasicInfoOperationCompleted As System.Threading.SendOrPostCallback

        Private ReadStatisticsOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Serves the parameterless ReadStatisticsBaseFrequencyAsync. The delegate is cached even
        ''' though no input is ever sent.
        ''' </summary>
        Private ReadStatisticsBaseFrequencyOperationCompleted As System.Threading.SendOrPostCallback

        Private GetActiveAmpOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Last of the per-operation delegate caches. A new operation added here needs its own
        ''' field, event, handler and Async overloads in the same pattern, or its completion would
        ''' be routed to another operation's event.
        ''' </summary>
        Private SetActiveAmpOperationCompleted As System.Threading.SendOrPostCallback

        '''<remarks/>
        Public Event MonStartSamplingCompleted As MonStartSamplingCompletedEventHandler

        '''<remarks/>
        Public Event MonStopSamplingCompleted As MonStopSamplingCompletedEventHandler

        '''<remarks/>
        Public Event MonGetVariableCompleted As MonGetVariableCompletedEventHandler

        '''<remarks/>
        Public Event MonGetVariableSCompleted As MonGetVariableSCompletedEventHandler

        '''<remarks/>
        Public Event MonGetDryRunCompleted As MonGetDryRunCompletedEventHandler

        '''<remarks/>
        Public Event MonGetMovCompleted As MonGetMovCompletedEventHandler

        '''<remarks/>
        Public Event GetDriveBasicInfoCompleted As GetDriveBasicInfoCompletedEventHandler

        '''<remarks/>
        Public Event ReadStatisticsCompleted As ReadStatisticsCompletedEventHandler

        '''<remarks/>
        Public Event ReadStatisticsBaseFrequencyCompleted As ReadStatisticsBaseFrequencyCompletedEventHandler

        '''<remarks/>
        Public Event GetActiveAmpCompleted As GetActiveAmpCompletedEventHandler

        '''<remarks/>
        Public Event SetActiveAmpCompleted As SetActiveAmpCompletedEventHandler

        '''<remarks/>
        Public Overloads Sub MonStartSamplingAsync(ByVal ChannelID As UInteger, ByVal userState As Object)
            ' The delegate is built lazily, so an instance that never makes async calls never
            ' allocates it. If two threads race here, both create delegates to the same handler,
            ' so the completion is routed the same way either way.
            If (Me.MonStartSamplingOperationCompleted Is Nothing) Then
                Me.MonStartSamplingOperationCompleted = AddressOf Me.OnMonStartSamplingOperationCompleted
            End If
            ' The operation name must match a SOAP method name the base class can find on this
            ' class. The argument array must list the inputs in the order that method declares
            ' them. userState is handed back unchanged in the completion args.
            Me.InvokeAsync("MonStartSampling", New Object() {ChannelID}, Me.MonStartSamplingOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The base class posts this callback through the synchronization context captured when
        ''' InvokeAsync was called, so in a UI application the handler runs on the UI thread rather
        ''' than on a network thread.
        ''' </summary>
        Private Sub OnMonStartSamplingOperationCompleted(ByVal arg As Object)
            ' MonStartSamplingCompletedEvent is the delegate field VB declares implicitly for the
            ' event. Testing it for Nothing skips building an args object when nobody has
            ' subscribed.
            If (Not (Me.MonStartSamplingCompletedEvent) Is Nothing) Then
                ' The callback state is the InvokeCompletedEventArgs built by the base class. Its
                ' Results hold the same retval-first array the blocking calls read, and Error is
                ' set instead when the call failed or faulted.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MonStartSamplingCompleted(Me, New MonStartSamplingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonStopSampling-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function MonStopSampling(ByVal ChannelID As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Invoke returns the response values with the method's return value first, then each
            ' ByRef output in declaration order. Here index 0 is retval, 1 is ErrClass and 2 is
            ' ErrNum. Only ChannelID is sent; the incoming values of the ByRef parameters are
            ' never read. A SOAP fault surfaces as an exception from Invoke before any output is
            ' assigned.
            Dim results() As Object = Me.Invoke("MonStopSampling", New Object() {ChannelID})
            ' A Nothing slot converts to 0 under CType for these value types, so a missing output
            ' reads as zero rather than failing.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub MonStopSamplingAsync(ByVal ChannelID As UInteger)
            ' Passing Nothing as userState leaves the completion event unable to tell this call
            ' from others in flight. Use the two-argument overload when several calls may overlap.
            Me.MonStopSamplingAsync(ChannelID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub MonStopSamplingAsync(ByVal ChannelID As UInteger, ByVal userState As Object)
            If (Me.MonStopSamplingOperationCompleted Is Nothing) Then
                Me.MonStopSamplingOperationCompleted = AddressOf Me.OnMonStopSamplingOperationCompleted
            End If
            ' Sends the same single-input request as MonStopSampling. The outputs arrive later in
            ' MonStopSamplingCompletedEventArgs instead of through ByRef parameters.
            Me.InvokeAsync("MonStopSampling", New Object() {ChannelID}, Me.MonStopSamplingOperationCompleted, userState)
        End Sub

        Private Sub OnMonStopSamplingOperationCompleted(ByVal arg As Object)
            ' As in the other handlers, a missing subscriber means the response is dropped without
            ' any args object being built.
            If (Not (Me.MonStopSamplingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MonStopSamplingCompleted(Me, New MonStopSamplingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonGetVariable-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function MonGetVariable(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal MaxSamples As UShort, ByRef NumSampleRead As UShort, <System.Xml.Serialization.XmlArray(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItem("item", IsNullable:=false)> ByRef DataBuffer() As Double, <System.Xml.Serialization.XmlArray(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItem("item", IsNullable:=false)> ByRef TimeBuffer() As Long, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only the three ByVal inputs go on the wire. The results array has six entries, in
            ' the order retval, NumSampleRead, DataBuffer, TimeBuffer, ErrClass, ErrNum, which
            ' match indices 0 to 5 below.
            Dim results() As Object = Me.Invoke("MonGetVariable", New Object() {ChannelID, VariableID, MaxSamples})
            ' NumSampleRead is reported separately from the buffer lengths. No code here compares
            ' it with DataBuffer.Length or TimeBuffer.Length, so any such check falls to the
            ' caller.
            NumSampleRead = CType(results(1), UShort)
            ' The array is declared nullable, so a nil element in the response yields Nothing
            ' here, not an empty array. Each element is read from an "item" child.
            DataBuffer = CType(results(2), Double())
            ' TimeBuffer is deserialized independently of DataBuffer, so nothing here guarantees
            ' the two arrays have equal length.
            TimeBuffer = CType(results(3), Long())
            ErrClass = CType(results(4), UInteger)
            ErrNum = CType(results(5), UInteger)
            Return CType(results(0), UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub MonGetVariableAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal MaxSamples As UShort)
            ' Forwards with a Nothing userState, keeping the same input order as the blocking
            ' call.
            Me.MonGetVariableAsync(ChannelID, VariableID, MaxSamples, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub MonGetVariableAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal MaxSamples As UShort, ByVal userState As Object)
            If (Me.MonGetVariableOperationCompleted Is Nothing) Then
                Me.MonGetVariableOperationCompleted = AddressOf Me.OnMonGetVariableOperationCompleted
            End If
            ' The inputs must stay in the order ChannelID, VariableID, MaxSamples, because the
            ' base class maps array positions onto the declared parameters of the matching SOAP
            ' method.
            Me.InvokeAsync("MonGetVariable", New Object() {ChannelID, VariableID, MaxSamples}, Me.MonGetVariableOperationCompleted, userState)
        End Sub

        Private Sub OnMonGetVariableOperationCompleted(ByVal arg As Object)
            If (Not (Me.MonGetVariableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object receives the whole results array, so it must read the same
                ' indices that MonGetVariable uses.
                RaiseEvent MonGetVariableCompleted(Me, New MonGetVariableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonGetVariableS-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function MonGetVariableS(ByVal ChannelID As UInteger, ByVal VariableID As UShort, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef DataBuffer() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByRef TimeBuffer() As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Unlike MonGetVariable, no MaxSamples is sent, and both buffers come back as bytes
            ' carried as base64 text. The results array therefore has five entries: retval,
            ' DataBuffer, TimeBuffer, ErrClass, ErrNum. Each index after 0 is one lower than in
            ' MonGetVariable.
            Dim results() As Object = Me.Invoke("MonGetVariableS", New Object() {ChannelID, VariableID})
            ' The bytes are passed through as received; any decoding into samples is left to the
            ' caller. A nil element gives Nothing.
            DataBuffer = CType(results(1), Byte())
            TimeBuffer = CType(results(2), Byte())
            ErrClass = CType(results(3), UInteger)
            ' ErrNum sits at index 4 here but at 5 in MonGetVariable. Copying code between the two
            ' methods must adjust these indices.
            ErrNum = CType(results(4), UInteger)
            Return CType(results(0), UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub MonGetVariableSAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort)
            ' Forwards with a Nothing userState.
            Me.MonGetVariableSAsync(ChannelID, VariableID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub MonGetVariableSAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal userState As Object)
            If (Me.MonGetVariableSOperationCompleted Is Nothing) Then
                Me.MonGetVariableSOperationCompleted = AddressOf Me.OnMonGetVariableSOperationCompleted
            End If
            ' Sends just ChannelID and VariableID, matching the blocking call's two inputs.
            Me.InvokeAsync("MonGetVariableS", New Object() {ChannelID, VariableID}, Me.MonGetVariableSOperationCompleted, userState)
        End Sub

        Private Sub OnMonGetVariableSOperationCompleted(ByVal arg As Object)
            If (Not (Me.MonGetVariableSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MonGetVariableSCompleted(Me, New MonGetVariableSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonGetDryRun-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function MonGetDryRun(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal MaxSamples As UShort, ByVal DataSize As UInteger, ByRef numSampleRead As UShort, <System.Xml.Serialization.XmlArray(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItem("item", IsNullable:=false)> ByRef readData() As MONDRYRUN, <System.Xml.Serialization.XmlArray(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItem("item", IsNullable:=false)> ByRef timeBuffer() As Long, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Four inputs are sent, including DataSize. The six results follow the same layout as
            ' MonGetVariable, but readData holds MONDRYRUN records instead of doubles.
            Dim results() As Object = Me.Invoke("MonGetDryRun", New Object() {ChannelID, VariableID, MaxSamples, DataSize})
            numSampleRead = CType(results(1), UShort)
            ' The cast needs a MONDRYRUN array from the deserializer. A nil array element passes
            ' through as Nothing.
            readData = CType(results(2), MONDRYRUN())
            ' As in the other sampling reads, timeBuffer arrives as a separate Long array with no
            ' length check against readData.
            timeBuffer = CType(results(3), Long())
            ErrClass = CType(results(4), UInteger)
            ErrNum = CType(results(5), UInteger)
            Return CType(results(0), UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub MonGetDryRunAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal MaxSamples As UShort, ByVal DataSize As UInteger)
            ' Forwards all four inputs with a Nothing userState.
            Me.MonGetDryRunAsync(ChannelID, VariableID, MaxSamples, DataSize, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub MonGetDryRunAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal MaxSamples As UShort, ByVal DataSize As UInteger, ByVal userState As Object)
            If (Me.MonGetDryRunOperationCompleted Is Nothing) Then
                Me.MonGetDryRunOperationCompleted = AddressOf Me.OnMonGetDryRunOperationCompleted
            End If
            ' DataSize must stay fourth in the array so that it lines up with the declared
            ' parameter order.
            Me.InvokeAsync("MonGetDryRun", New Object() {ChannelID, VariableID, MaxSamples, DataSize}, Me.MonGetDryRunOperationCompleted, userState)
        End Sub

        Private Sub OnMonGetDryRunOperationCompleted(ByVal arg As Object)
            If (Not (Me.MonGetDryRunCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MonGetDryRunCompleted(Me, New MonGetDryRunCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="MonGetMov-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function MonGetMov(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal MaxSamples As UShort, ByRef numSampleRead As UShort, <System.Xml.Serialization.XmlArray(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItem("item", IsNullable:=false)> ByRef readData() As MONENTEMOVI, <System.Xml.Serialization.XmlArray(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItem("item", IsNullable:=false)> ByRef timeBuffer() As Long, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Same layout as MonGetDryRun without the DataSize input. Three inputs are sent and
            ' six entries come back, with readData holding MONENTEMOVI records.
            Dim results() As Object = Me.Invoke("MonGetMov", New Object() {ChannelID, VariableID, MaxSamples})
            numSampleRead = CType(results(1), UShort)
            ' A nil readData element comes back as Nothing; callers should check it before
            ' indexing.
            readData = CType(results(2), MONENTEMOVI())
            timeBuffer = CType(results(3), Long())
            ErrClass = CType(results(4), UInteger)
            ErrNum = CType(results(5), UInteger)
            Return CType(results(0), UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub MonGetMovAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal MaxSamples As UShort)
            ' Forwards with a Nothing userState.
            Me.MonGetMovAsync(ChannelID, VariableID, MaxSamples, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub MonGetMovAsync(ByVal ChannelID As UInteger, ByVal VariableID As UShort, ByVal MaxSamples As UShort, ByVal userState As Object)
            If (Me.MonGetMovOperationCompleted Is Nothing) Then
                Me.MonGetMovOperationCompleted = AddressOf Me.OnMonGetMovOperationCompleted
            End If
            ' Input order ChannelID, VariableID, MaxSamples matches the blocking MonGetMov.
            Me.InvokeAsync("MonGetMov", New Object() {ChannelID, VariableID, MaxSamples}, Me.MonGetMovOperationCompleted, userState)
        End Sub

        Private Sub OnMonGetMovOperationCompleted(ByVal arg As Object)
            If (Not (Me.MonGetMovCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MonGetMovCompleted(Me, New MonGetMovCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetDriveBasicInfo-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetDriveBasicInfo(ByVal AxisID As UShort, ByRef DriveBasicInfo As DRIVEBASICINFO, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Takes a UShort AxisID rather than a ChannelID. The single structured output lands at
            ' index 1, and the error pair moves to indices 2 and 3.
            Dim results() As Object = Me.Invoke("GetDriveBasicInfo", New Object() {AxisID})
            ' The result is the DRIVEBASICINFO instance built by the deserializer from the
            ' response element. It may be Nothing if the response carries no such element.
            DriveBasicInfo = CType(results(1), DRIVEBASICINFO)
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            Return CType(results(0), UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub GetDriveBasicInfoAsync(ByVal AxisID As UShort)
            ' Forwards with a Nothing userState.
            Me.GetDriveBasicInfoAsync(AxisID, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub GetDriveBasicInfoAsync(ByVal AxisID As UShort, ByVal userState As Object)
            If (Me.GetDriveBasicInfoOperationCompleted Is Nothing) Then
                Me.GetDriveBasicInfoOperationCompleted = AddressOf Me.OnGetDriveBasicInfoOperationCompleted
            End If
            ' Sends only AxisID; the DRIVEBASICINFO output reaches subscribers through
            ' GetDriveBasicInfoCompletedEventArgs.
            Me.InvokeAsync("GetDriveBasicInfo", New Object() {AxisID}, Me.GetDriveBasicInfoOperationCompleted, userState)
        End Sub

        Private Sub OnGetDriveBasicInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDriveBasicInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDriveBasicInfoCompleted(Me, New GetDriveBasicInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadStatistics-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function ReadStatistics(ByVal NumVar As UShort, <System.Xml.Serialization.XmlArray(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItem("item", IsNullable:=false)> ByRef Value() As Long, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' NumVar is the only input. Value comes back as a nullable Long array, and this code
            ' checks neither for Nothing nor for a length that differs from NumVar.
            Dim results() As Object = Me.Invoke("ReadStatistics", New Object() {NumVar})
            ' Each array element is read from an "item" child of the Value element.
            Value = CType(results(1), Long())
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            Return CType(results(0), UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub ReadStatisticsAsync(ByVal NumVar As UShort)
            ' Forwards with a Nothing userState.
            Me.ReadStatisticsAsync(NumVar, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub ReadStatisticsAsync(ByVal NumVar As UShort, ByVal userState As Object)
            If (Me.ReadStatisticsOperationCompleted Is Nothing) Then
                Me.ReadStatisticsOperationCompleted = AddressOf Me.OnReadStatisticsOperationCompleted
            End If
            ' Sends NumVar alone, matching the blocking call.
            Me.InvokeAsync("ReadStatistics", New Object() {NumVar}, Me.ReadStatisticsOperationCompleted, userState)
        End Sub

        Private Sub OnReadStatisticsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadStatisticsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadStatisticsCompleted(Me, New ReadStatisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadStatisticsBaseFrequency-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function ReadStatisticsBaseFrequency(ByRef baseFrequency As Long, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' New Object(-1) {} is a zero-length array, because -1 is its upper bound, so the
            ' request carries no parameters. The results array still has four entries: retval,
            ' baseFrequency, ErrClass, ErrNum.
            Dim results() As Object = Me.Invoke("ReadStatisticsBaseFrequency", New Object(-1) {})
            ' baseFrequency is a single Long, not an array; a Nothing slot converts to 0.
            baseFrequency = CType(results(1), Long)
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            Return CType(results(0), UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub ReadStatisticsBaseFrequencyAsync()
            ' Forwards with a Nothing userState.
            Me.ReadStatisticsBaseFrequencyAsync(Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub ReadStatisticsBaseFrequencyAsync(ByVal userState As Object)
            If (Me.ReadStatisticsBaseFrequencyOperationCompleted Is Nothing) Then
                Me.ReadStatisticsBaseFrequencyOperationCompleted = AddressOf Me.OnReadStatisticsBaseFrequencyOperationCompleted
            End If
            ' Passes the same empty input array as the blocking call.
            Me.InvokeAsync("ReadStatisticsBaseFrequency", New Object(-1) {}, Me.ReadStatisticsBaseFrequencyOperationCompleted, userState)
        End Sub

        Private Sub OnReadStatisticsBaseFrequencyOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadStatisticsBaseFrequencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadStatisticsBaseFrequencyCompleted(Me, New ReadStatisticsBaseFrequencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetActiveAmp-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetActiveAmp(ByRef ActiveAmp As UShort, ByRef RunningAmp As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' No inputs are sent. Two UShort outputs arrive before the error pair, so ErrClass and
            ' ErrNum sit at indices 3 and 4 here, rather than 1 and 2 as in SetActiveAmp.
            Dim results() As Object = Me.Invoke("GetActiveAmp", New Object(-1) {})
            ' ActiveAmp and RunningAmp are separate response values, read at indices 1 and 2.
            ActiveAmp = CType(results(1), UShort)
            RunningAmp = CType(results(2), UShort)
            ErrClass = CType(results(3), UInteger)
            ErrNum = CType(results(4), UInteger)
            Return CType(results(0), UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub GetActiveAmpAsync()
            ' Forwards with a Nothing userState.
            Me.GetActiveAmpAsync(Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub GetActiveAmpAsync(ByVal userState As Object)
            If (Me.GetActiveAmpOperationCompleted Is Nothing) Then
                Me.GetActiveAmpOperationCompleted = AddressOf Me.OnGetActiveAmpOperationCompleted
            End If
            ' Uses the empty input array, just as the blocking GetActiveAmp does.
            Me.InvokeAsync("GetActiveAmp", New Object(-1) {}, Me.GetActiveAmpOperationCompleted, userState)
        End Sub

        Private Sub OnGetActiveAmpOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActiveAmpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActiveAmpCompleted(Me, New GetActiveAmpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetActiveAmp-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function SetActiveAmp(ByVal ActiveAmp As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The reverse of GetActiveAmp: ActiveAmp is an input here. Only retval and the error
            ' pair come back, three entries in all.
            Dim results() As Object = Me.Invoke("SetActiveAmp", New Object() {ActiveAmp})
            ErrClass = CType(results(1), UInteger)
            ErrNum = CType(results(2), UInteger)
            Return CType(results(0), UShort)
        End Function

        '''<remarks/>
        Public Overloads Sub SetActiveAmpAsync(ByVal ActiveAmp As UShort)
            ' Forwards with a Nothing userState.
            Me.SetActiveAmpAsync(ActiveAmp, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub SetActiveAmpAsync(ByVal ActiveAmp As UShort, ByVal userState As Object)
            If (Me.SetActiveAmpOperationCompleted Is Nothing) Then
                Me.SetActiveAmpOperationCompleted = AddressOf Me.OnSetActiveAmpOperationCompleted
            End If
            ' Sends ActiveAmp as the single input; the completion args carry only retval and the
            ' error pair.
            Me.InvokeAsync("SetActiveAmp", New Object() {ActiveAmp}, Me.SetActiveAmpOperationCompleted, userState)
        End Sub

        Private Sub OnSetActiveAmpOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetActiveAmpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetActiveAmpCompleted(Me, New SetActiveAmpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows hides the base CancelAsync and forwards to it unchanged. The pending call is
            ' found by the userState given to the Async method, so pass that same object here.
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Returns True only when the url's host is localhost, compared ignoring case, and its port
        ''' is 1024 or higher. Nothing, or the String.Empty reference, returns False before any
        ''' parsing.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed url, so this method
            ' can throw instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="ORIGIN-TABLE-II", [Namespace]:="urn:OPENcontrol")>  _
    Public Class ORIGINTABLEII

        ''' <summary>
        ''' XmlTypeAttribute maps this class to the XML type ORIGIN-TABLE-II, a name that cannot be
        ''' a VB identifier. The fields below are plain backing stores with no validation.
        ''' </summary>
        Private axisValField() As Double

        Private externTypeField As UShort

        Private externIndField As UShort

        ''' <summary>
        ''' Holds UShort elements, serialized like AxisVal as "item" children.
        ''' </summary>
        Private descrField() As UShort

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property AxisVal() As Double()
            Get
                ' Returns the stored array itself, so a caller that changes its elements changes
                ' this object's contents.
                Return Me.axisValField
            End Get
            Set
                ' Stores Nothing as given. Because the array attribute sets IsNullable, the
                ' serializer then writes a nil element rather than leaving the element out.
                Me.axisValField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExternType() As UShort
            Get
                ' ExternType and ExternInd are single unsigned shorts and default to 0 when the
                ' XML omits them.
                Return Me.externTypeField
            End Get
            Set
                Me.externTypeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExternInd() As UShort
            Get
                Return Me.externIndField
            End Get
            Set
                Me.externIndField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property Descr() As UShort()
            Get
                ' Like AxisVal, this is written as "item" children and may be nil.
                Return Me.descrField
            End Get
            Set
                Me.descrField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public Class DRIVEBASICINFO

        ''' <summary>
        ''' Backing stores for the object returned by GetDriveBasicInfo. The ULong fields serialize
        ''' as unsigned long elements and stay 0 when the response omits them.
        ''' </summary>
        Private vendorIDField As ULong

        Private partNumberCodedField As ULong

        ''' <summary>
        ''' Carried as base64 text in XML and kept as raw bytes. No character decoding happens here,
        ''' so turning it into a string is up to the caller.
        ''' </summary>
        Private partNumberAsciiField() As Byte

        Private serialNumberCodedField As ULong

        ''' <summary>
        ''' Same base64 handling as the part-number bytes, with no length check.
        ''' </summary>
        Private serialNumberAsciiField() As Byte

        Private firmwareVersionField As ULong

        Private hardwareVersionField As ULong

        '''<remarks/>
        Public Property VendorID() As ULong
            Get
                Return Me.vendorIDField
            End Get
            Set
                Me.vendorIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PartNumberCoded() As ULong
            Get
                Return Me.partNumberCodedField
            End Get
            Set
                Me.partNumberCodedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property PartNumberAscii() As Byte()
            Get
                ' Returns the stored array, not a copy.
                Return Me.partNumberAsciiField
            End Get
            Set
                ' With IsNullable set, a Nothing value is written as a nil element.
                Me.partNumberAsciiField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SerialNumberCoded() As ULong
            Get
                Return Me.serialNumberCodedField
            End Get
            Set
                Me.serialNumberCodedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property SerialNumberAscii() As Byte()
            Get
                ' Returns the stored array, not a copy, as with PartNumberAscii.
                Return Me.serialNumberAsciiField
            End Get
            Set
                Me.serialNumberAsciiField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FirmwareVersion() As ULong
            Get
                ' Stored and returned exactly as received, with no parsing into parts.
                Return Me.firmwareVersionField
            End Get
            Set
                Me.firmwareVersionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HardwareVersion() As ULong
            Get
                ' Stored and returned exactly as received, like FirmwareVersion.
                Return Me.hardwareVersionField
            End Get
            Set
                Me.hardwareVersionField = value
            End Set
        End Property
    End Class

End Namespace
