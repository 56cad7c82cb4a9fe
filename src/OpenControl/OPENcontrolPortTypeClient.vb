Namespace OpenControl
    
    ''' <summary>
    ''' Exposes the service contract OPENcontrolPortType as a blocking client built on ClientBase,
    ''' so callers hand over and get back plain body objects instead of message wrappers. Every
    ''' operation appears twice: a hidden member that satisfies the interface and passes the request
    ''' wrapper to the base class's channel, and a public member that wraps the caller's body, calls
    ''' the hidden member through a cast to the interface, and returns the body of the reply. The
    ''' only state the operations share is the channel and endpoint held by ClientBase, set up by
    ''' whichever constructor built the instance and usable until the client is closed or aborted.
    ''' No member catches anything, so service faults, timeouts and transport errors reach the
    ''' caller unchanged, and a client whose channel has faulted has to be aborted and replaced
    ''' rather than called again. The class-level DebuggerStepThrough attribute makes the debugger
    ''' step over these members instead of into them.
    ''' </summary>
    <DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OPENcontrolPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of GalteVik.OpenControl.OPENcontrolPortType)
        Implements GalteVik.OpenControl.OPENcontrolPortType
        
        ''' <summary>
        ''' Takes binding, address and behaviours from the one client endpoint in the application
        ''' configuration whose contract is this port type. Construction throws
        ''' InvalidOperationException when no such endpoint exists, or when more than one does and
        ''' no name is given to choose between them.
        ''' </summary>
        Public Sub New()
            ' Only the channel factory is prepared here. Nothing is sent over the network until
            ' the first operation or an explicit Open, so an unreachable address in configuration
            ' shows up on the first call, not at construction.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must equal the name attribute of a client endpoint element for
        ''' this contract. An unknown name throws at construction time, not at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The binding values on the named endpoint, such as timeouts, message size limits and
            ' security mode, apply to every operation this instance makes. No member of this class
            ' overrides them for a single operation.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours come from the named endpoint, while remoteAddress replaces the
        ''' address written in configuration. The string is parsed as a URI, so a malformed value
        ''' throws UriFormatException here.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The binding still comes from configuration, so the scheme of remoteAddress has to
            ' match it. An https address paired with a binding configured for plain http is
            ' rejected when the channel is first created, before any message is sent.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry an identity and
        ''' address headers that a plain URI string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' When the EndpointAddress carries an identity, bindings that authenticate the service
            ' compare it with the credentials the service presents. A mismatch fails the first
            ' call rather than construction.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from configuration. The binding passed in must match the one the service
        ''' exposes at remoteAddress (transport, encoding, security), or the first call fails.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configuration supplies endpoint behaviours here, so any behaviour this instance
            ' needs must be added through Endpoint before the first call or Open. The factory's
            ' setup is fixed once it opens.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense but still public, because a VB member with no access modifier
        ''' is public. Callers normally use the public method of the same operation name. This
        ''' member exists so the class satisfies the port interface, and the Implements clause, not
        ''' its name, binds it to the operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_BootPhaseEnquiry(ByVal request As GalteVik.OpenControl.BootPhaseEnquiryRequest) As GalteVik.OpenControl.BootPhaseEnquiryResponse Implements GalteVik.OpenControl.OPENcontrolPortType.BootPhaseEnquiry
            ' Reading Channel creates the channel on first use and opens it if the client was not
            ' opened explicitly. Any exception from the call propagates unchanged; nothing here
            ' catches or converts it.
            Return MyBase.Channel.BootPhaseEnquiry(request)
        End Function
        
        ''' <summary>
        ''' Public entry point used by callers. The argument and the result are the operation's body
        ''' types, and the request and response wrappers stay internal to this method. No check is
        ''' made on the argument or on the unwrapped result: Nothing passes straight through in both
        ''' directions.
        ''' </summary>
        Function BootPhaseEnquiry(ByVal BootPhaseEnquiry1 As GalteVik.OpenControl.BootPhaseEnquiry) As GalteVik.OpenControl.BootPhaseEnquiryR
            ' A new request wrapper is built on every call and never stored, so concurrent calls
            ' on one client do not share request state here.
            Dim inValue As GalteVik.OpenControl.BootPhaseEnquiryRequest = New GalteVik.OpenControl.BootPhaseEnquiryRequest
            ' The body object is attached by reference and not copied. Changing it on another
            ' thread while the call is serializing changes what is sent.
            inValue.BootPhaseEnquiry = BootPhaseEnquiry1
            ' The cast to the port interface is needed because the implementing member has a
            ' different name and this method's own name takes another parameter type. Calling
            ' through the interface dispatches to the member marked Implements, and from there to
            ' the channel. If the service answers with a fault, this line throws and the unwrap
            ' below never runs.
            Dim retVal As GalteVik.OpenControl.BootPhaseEnquiryResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).BootPhaseEnquiry(inValue)
            ' Returns only the body of the reply. If the reply arrived without that element, the
            ' result is Nothing, not an exception, so callers must test for it.
            Return retVal.BootPhaseEnquiryR
        End Function
        
        ''' <summary>
        ''' Interface-side half of BootReboot. Besides the public method below, any code holding
        ''' this client typed as OPENcontrolPortType lands here directly and must build the
        ''' BootRebootRequest wrapper itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_BootReboot(ByVal request As GalteVik.OpenControl.BootRebootRequest) As GalteVik.OpenControl.BootRebootResponse Implements GalteVik.OpenControl.OPENcontrolPortType.BootReboot
            ' MyBase.Channel is a separate proxy object, so this call leaves through the binding
            ' and never re-enters this class. The wrapper is serialized as it stands at this
            ' moment.
            Return MyBase.Channel.BootReboot(request)
        End Function
        
        ''' <summary>
        ''' No access modifier, so public. Nothing is checked on the way in: a BootReboot1 of
        ''' Nothing is still sent, and whether the service accepts an empty body is decided on the
        ''' service side.
        ''' </summary>
        Function BootReboot(ByVal BootReboot1 As GalteVik.OpenControl.BootReboot) As GalteVik.OpenControl.BootRebootR
            Dim inValue As GalteVik.OpenControl.BootRebootRequest = New GalteVik.OpenControl.BootRebootRequest
            inValue.BootReboot = BootReboot1
            ' After a TimeoutException or communication error the request may still have reached
            ' the controller and been acted on. Sending it again then issues the command a second
            ' time, so check the controller's state before retrying.
            Dim retVal As GalteVik.OpenControl.BootRebootResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).BootReboot(inValue)
            ' The object returned is built from this reply alone, so it is not shared with any
            ' earlier or later call, and the caller may keep or change it.
            Return retVal.BootRebootR
        End Function
        
        ''' <summary>
        ''' Forwards without logging, retrying or translating exceptions. Anything the channel
        ''' throws for BootShutDown also leaves through the public method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_BootShutDown(ByVal request As GalteVik.OpenControl.BootShutDownRequest) As GalteVik.OpenControl.BootShutDownResponse Implements GalteVik.OpenControl.OPENcontrolPortType.BootShutDown
            ' Blocks the calling thread until the reply is read or the binding's SendTimeout runs
            ' out. With the default of one minute, a service that never answers holds the caller
            ' for sixty seconds before TimeoutException.
            Return MyBase.Channel.BootShutDown(request)
        End Function
        
        ''' <summary>
        ''' The client records nothing about this call, so calling it twice sends two independent
        ''' requests. Any check that the first one took effect has to be made by the caller.
        ''' </summary>
        Function BootShutDown(ByVal BootShutDown1 As GalteVik.OpenControl.BootShutDown) As GalteVik.OpenControl.BootShutDownR
            Dim inValue As GalteVik.OpenControl.BootShutDownRequest = New GalteVik.OpenControl.BootShutDownRequest
            inValue.BootShutDown = BootShutDown1
            ' The retry caution noted at BootReboot applies here too: a failed call does not prove
            ' the command was not carried out.
            Dim retVal As GalteVik.OpenControl.BootShutDownResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).BootShutDown(inValue)
            Return retVal.BootShutDownR
        End Function
        
        ''' <summary>
        ''' Callable through the interface or by its own long name. The public BootMode below takes
        ''' a different parameter type, so a call to BootMode on the class itself never lands here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_BootMode(ByVal request As GalteVik.OpenControl.BootModeRequest) As GalteVik.OpenControl.BootModeResponse Implements GalteVik.OpenControl.OPENcontrolPortType.BootMode
            ' If nothing listens at the endpoint address, this throws EndpointNotFoundException, a
            ' kind of CommunicationException, and the reply handling in the public method never
            ' runs.
            Return MyBase.Channel.BootMode(request)
        End Function
        
        ''' <summary>
        ''' The body is read only while the request is serialized. After returning, this method
        ''' holds no reference to it, so the caller can reuse the same object for the next BootMode
        ''' call.
        ''' </summary>
        Function BootMode(ByVal BootMode1 As GalteVik.OpenControl.BootMode) As GalteVik.OpenControl.BootModeR
            Dim inValue As GalteVik.OpenControl.BootModeRequest = New GalteVik.OpenControl.BootModeRequest
            inValue.BootMode = BootMode1
            Dim retVal As GalteVik.OpenControl.BootModeResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).BootMode(inValue)
            ' A reply that omits BootModeR yields Nothing here, and the first member access on it
            ' in the caller raises NullReferenceException.
            Return retVal.BootModeR
        End Function
        
        ''' <summary>
        ''' One of two entry points for GetHWKey. This one exchanges whole message wrappers, for
        ''' callers that need the wrapper types rather than the body alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetHWKey(ByVal request As GalteVik.OpenControl.GetHWKeyRequest) As GalteVik.OpenControl.GetHWKeyResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetHWKey
            ' A transport failure during this call can leave the client Faulted. After that, every
            ' operation on the same instance, not only GetHWKey, throws
            ' CommunicationObjectFaultedException until the client is aborted and rebuilt.
            Return MyBase.Channel.GetHWKey(request)
        End Function
        
        ''' <summary>
        ''' Returns the GetHWKeyR body exactly as deserialized. No field of it is checked or
        ''' defaulted on the way out.
        ''' </summary>
        Function GetHWKey(ByVal GetHWKey1 As GalteVik.OpenControl.GetHWKey) As GalteVik.OpenControl.GetHWKeyR
            Dim inValue As GalteVik.OpenControl.GetHWKeyRequest = New GalteVik.OpenControl.GetHWKeyRequest
            inValue.GetHWKey = GetHWKey1
            Dim retVal As GalteVik.OpenControl.GetHWKeyResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetHWKey(inValue)
            Return retVal.GetHWKeyR
        End Function
        
        ''' <summary>
        ''' Interface member for ReadVarWord. EditorBrowsableState.Advanced hides it from normal
        ''' completion lists, but it stays callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadVarWord(ByVal request As GalteVik.OpenControl.ReadVarWordRequest) As GalteVik.OpenControl.ReadVarWordResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadVarWord
            ' The channel matches each reply to its own request, so concurrent ReadVarWord calls
            ' on one client each receive their own response object.
            Return MyBase.Channel.ReadVarWord(request)
        End Function
        
        ''' <summary>
        ''' This class offers only blocking calls and no asynchronous variant of ReadVarWord. Called
        ''' from a UI thread, the window stops responding until the reply arrives.
        ''' </summary>
        Function ReadVarWord(ByVal ReadVarWord1 As GalteVik.OpenControl.ReadVarWord) As GalteVik.OpenControl.ReadVarWordR
            Dim inValue As GalteVik.OpenControl.ReadVarWordRequest = New GalteVik.OpenControl.ReadVarWordRequest
            inValue.ReadVarWord = ReadVarWord1
            Dim retVal As GalteVik.OpenControl.ReadVarWordResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadVarWord(inValue)
            Return retVal.ReadVarWordR
        End Function
        
        ''' <summary>
        ''' Kept apart from the public ReadVarDouble because the contract's signature uses the
        ''' request and response wrappers. The Implements clause, not the name, ties it to the
        ''' contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadVarDouble(ByVal request As GalteVik.OpenControl.ReadVarDoubleRequest) As GalteVik.OpenControl.ReadVarDoubleResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadVarDouble
            ' The time allowed for this call can be changed per client through
            ' InnerChannel.OperationTimeout before calling. The new value then applies to every
            ' later operation on the instance, not just this one.
            Return MyBase.Channel.ReadVarDouble(request)
        End Function
        
        ''' <summary>
        ''' Keeps no state between calls. The result depends only on the argument and the service's
        ''' reply.
        ''' </summary>
        Function ReadVarDouble(ByVal ReadVarDouble1 As GalteVik.OpenControl.ReadVarDouble) As GalteVik.OpenControl.ReadVarDoubleR
            Dim inValue As GalteVik.OpenControl.ReadVarDoubleRequest = New GalteVik.OpenControl.ReadVarDoubleRequest
            inValue.ReadVarDouble = ReadVarDouble1
            Dim retVal As GalteVik.OpenControl.ReadVarDoubleResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadVarDouble(inValue)
            ' A reply without ReadVarDoubleR gives Nothing, which callers cannot tell apart from a
            ' service that deliberately returned an empty body.
            Return retVal.ReadVarDoubleR
        End Function
        
        ''' <summary>
        ''' Interface-side member for WriteVarWord. Code holding the client as the interface calls
        ''' this and receives the full WriteVarWordResponse rather than its body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_WriteVarWord(ByVal request As GalteVik.OpenControl.WriteVarWordRequest) As GalteVik.OpenControl.WriteVarWordResponse Implements GalteVik.OpenControl.OPENcontrolPortType.WriteVarWord
            ' A fault sent by the service surfaces as FaultException. That does not on its own
            ' mean the connection broke, so check the client's State before deciding whether to
            ' rebuild it.
            Return MyBase.Channel.WriteVarWord(request)
        End Function
        
        ''' <summary>
        ''' The caller sees only the WriteVarWordR body and never the response wrapper around it.
        ''' </summary>
        Function WriteVarWord(ByVal WriteVarWord1 As GalteVik.OpenControl.WriteVarWord) As GalteVik.OpenControl.WriteVarWordR
            Dim inValue As GalteVik.OpenControl.WriteVarWordRequest = New GalteVik.OpenControl.WriteVarWordRequest
            inValue.WriteVarWord = WriteVarWord1
            ' Writes go through the same request-reply path as reads. A timeout leaves it unknown
            ' whether the value was written, so read it back before writing again.
            Dim retVal As GalteVik.OpenControl.WriteVarWordResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).WriteVarWord(inValue)
            Return retVal.WriteVarWordR
        End Function
        
        ''' <summary>
        ''' Dispatch target for WriteVarWordBit calls that arrive through the OPENcontrolPortType
        ''' interface, including the cast in the public method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_WriteVarWordBit(ByVal request As GalteVik.OpenControl.WriteVarWordBitRequest) As GalteVik.OpenControl.WriteVarWordBitResponse Implements GalteVik.OpenControl.OPENcontrolPortType.WriteVarWordBit
            ' Any exception here, whether a timeout, a transport error or a fault, propagates
            ' through the public method without wrapping, so its original type is what callers
            ' catch.
            Return MyBase.Channel.WriteVarWordBit(request)
        End Function
        
        ''' <summary>
        ''' A TimeoutException only says that no reply came in time, not that the service ignored
        ''' the request. A repeated call may be acted on a second time.
        ''' </summary>
        Function WriteVarWordBit(ByVal WriteVarWordBit1 As GalteVik.OpenControl.WriteVarWordBit) As GalteVik.OpenControl.WriteVarWordBitR
            Dim inValue As GalteVik.OpenControl.WriteVarWordBitRequest = New GalteVik.OpenControl.WriteVarWordBitRequest
            inValue.WriteVarWordBit = WriteVarWordBit1
            Dim retVal As GalteVik.OpenControl.WriteVarWordBitResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).WriteVarWordBit(inValue)
            Return retVal.WriteVarWordBitR
        End Function
        
        ''' <summary>
        ''' Interface-side member for WriteVarDouble. Nothing here depends on the public overload,
        ''' so callers holding the interface get the same behaviour minus the unwrapping.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_WriteVarDouble(ByVal request As GalteVik.OpenControl.WriteVarDoubleRequest) As GalteVik.OpenControl.WriteVarDoubleResponse Implements GalteVik.OpenControl.OPENcontrolPortType.WriteVarDouble
            ' Once Close or Abort has been called on this client, calls here throw instead of
            ' reconnecting. A new client instance is needed.
            Return MyBase.Channel.WriteVarDouble(request)
        End Function
        
        ''' <summary>
        ''' Each call allocates one WriteVarDoubleRequest and drops it on return. Only the
        ''' WriteVarDoubleR body outlives the call.
        ''' </summary>
        Function WriteVarDouble(ByVal WriteVarDouble1 As GalteVik.OpenControl.WriteVarDouble) As GalteVik.OpenControl.WriteVarDoubleR
            Dim inValue As GalteVik.OpenControl.WriteVarDoubleRequest = New GalteVik.OpenControl.WriteVarDoubleRequest
            inValue.WriteVarDouble = WriteVarDouble1
            Dim retVal As GalteVik.OpenControl.WriteVarDoubleResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).WriteVarDouble(inValue)
            Return retVal.WriteVarDoubleR
        End Function
        
        ''' <summary>
        ''' Interface member for ReadVarText. The ReadVarTextRequest it receives is sent as is, with
        ''' nothing added or checked here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadVarText(ByVal request As GalteVik.OpenControl.ReadVarTextRequest) As GalteVik.OpenControl.ReadVarTextResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadVarText
            ' A string in the reply longer than the binding's reader quota MaxStringContentLength,
            ' 8192 characters unless raised, fails deserialization even though the service
            ' answered. For example, a 10000-character value exceeds 8192 and this call throws.
            Return MyBase.Channel.ReadVarText(request)
        End Function
        
        ''' <summary>
        ''' The body type goes in and its reply counterpart comes out. The wrapper types never reach
        ''' the caller.
        ''' </summary>
        Function ReadVarText(ByVal ReadVarText1 As GalteVik.OpenControl.ReadVarText) As GalteVik.OpenControl.ReadVarTextR
            Dim inValue As GalteVik.OpenControl.ReadVarTextRequest = New GalteVik.OpenControl.ReadVarTextRequest
            inValue.ReadVarText = ReadVarText1
            Dim retVal As GalteVik.OpenControl.ReadVarTextResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadVarText(inValue)
            ' Returning the property straight from the wrapper means anything else the
            ' ReadVarTextResponse holds is not passed on.
            Return retVal.ReadVarTextR
        End Function
        
        ''' <summary>
        ''' Interface-side half of WriteVarText. A caller holding the interface must fill the
        ''' WriteVarTextRequest wrapper's body property itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_WriteVarText(ByVal request As GalteVik.OpenControl.WriteVarTextRequest) As GalteVik.OpenControl.WriteVarTextResponse Implements GalteVik.OpenControl.OPENcontrolPortType.WriteVarText
            ' Strings in the request are limited by the service's own reader quotas, not this
            ' client's. An overlong value fails on the service side and comes back as a fault or a
            ' dropped connection.
            Return MyBase.Channel.WriteVarText(request)
        End Function
        
        ''' <summary>
        ''' Because no argument check is made, an invalid WriteVarText1 is reported only by the
        ''' service, after a full network round trip.
        ''' </summary>
        Function WriteVarText(ByVal WriteVarText1 As GalteVik.OpenControl.WriteVarText) As GalteVik.OpenControl.WriteVarTextR
            Dim inValue As GalteVik.OpenControl.WriteVarTextRequest = New GalteVik.OpenControl.WriteVarTextRequest
            inValue.WriteVarText = WriteVarText1
            Dim retVal As GalteVik.OpenControl.WriteVarTextResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).WriteVarText(inValue)
            Return retVal.WriteVarTextR
        End Function
        
        ''' <summary>
        ''' Satisfies the ReadWarningMsg member of the port interface. Its name differs from the
        ''' public method so both can exist with different parameter types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadWarningMsg(ByVal request As GalteVik.OpenControl.ReadWarningMsgRequest) As GalteVik.OpenControl.ReadWarningMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadWarningMsg
            ' TimeoutException is not a CommunicationException, so a handler that catches only
            ' CommunicationException around this call lets timeouts through.
            Return MyBase.Channel.ReadWarningMsg(request)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives. ReadWarningMsg has no timeout of its own beyond the
        ''' binding's.
        ''' </summary>
        Function ReadWarningMsg(ByVal ReadWarningMsg1 As GalteVik.OpenControl.ReadWarningMsg) As GalteVik.OpenControl.ReadWarningMsgR
            Dim inValue As GalteVik.OpenControl.ReadWarningMsgRequest = New GalteVik.OpenControl.ReadWarningMsgRequest
            inValue.ReadWarningMsg = ReadWarningMsg1
            Dim retVal As GalteVik.OpenControl.ReadWarningMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadWarningMsg(inValue)
            ' The ReadWarningMsgR object comes from deserializing this reply and is not cached, so
            ' each call reflects the service's answer at that moment.
            Return retVal.ReadWarningMsgR
        End Function
        
        ''' <summary>
        ''' Interface member for ResetSingleTableII. It adds no behaviour beyond reaching the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ResetSingleTableII(ByVal request As GalteVik.OpenControl.ResetSingleTableIIRequest) As GalteVik.OpenControl.ResetSingleTableIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ResetSingleTableII
            ' Over HTTP, a service answering with a non-SOAP page, such as a server error page,
            ' makes this throw ProtocolException rather than FaultException.
            Return MyBase.Channel.ResetSingleTableII(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ResetSingleTableII. Nothing in this client links the call to the
        ''' operations made before or after it.
        ''' </summary>
        Function ResetSingleTableII(ByVal ResetSingleTableII1 As GalteVik.OpenControl.ResetSingleTableII) As GalteVik.OpenControl.ResetSingleTableIIR
            Dim inValue As GalteVik.OpenControl.ResetSingleTableIIRequest = New GalteVik.OpenControl.ResetSingleTableIIRequest
            inValue.ResetSingleTableII = ResetSingleTableII1
            Dim retVal As GalteVik.OpenControl.ResetSingleTableIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ResetSingleTableII(inValue)
            ' Returns ResetSingleTableIIR only. A missing body comes back as Nothing.
            Return retVal.ResetSingleTableIIR
        End Function
        
        ''' <summary>
        ''' Interface-side member for LockTableII, reached through the interface cast below or
        ''' directly by callers typed as the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LockTableII(ByVal request As GalteVik.OpenControl.LockTableIIRequest) As GalteVik.OpenControl.LockTableIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LockTableII
            ' Whatever the service does between this request and a later UnLockTableII, this class
            ' keeps no record of it. Nothing here pairs the two calls or releases anything on
            ' failure.
            Return MyBase.Channel.LockTableII(request)
        End Function
        
        ''' <summary>
        ''' If this throws, the caller cannot tell from the exception alone whether the service
        ''' acted on the request.
        ''' </summary>
        Function LockTableII(ByVal LockTableII1 As GalteVik.OpenControl.LockTableII) As GalteVik.OpenControl.LockTableIIR
            Dim inValue As GalteVik.OpenControl.LockTableIIRequest = New GalteVik.OpenControl.LockTableIIRequest
            inValue.LockTableII = LockTableII1
            Dim retVal As GalteVik.OpenControl.LockTableIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LockTableII(inValue)
            ' The LockTableIIR body is handed back as deserialized. Interpreting its contents is
            ' left to the caller.
            Return retVal.LockTableIIR
        End Function
        
        ''' <summary>
        ''' Interface member for UnLockTableII. It is not called from anywhere in this class except
        ''' the public method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_UnLockTableII(ByVal request As GalteVik.OpenControl.UnLockTableIIRequest) As GalteVik.OpenControl.UnLockTableIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.UnLockTableII
            ' A client already Faulted by an earlier failure cannot send this call. Code that
            ' cleans up after an error needs a fresh client before calling UnLockTableII.
            Return MyBase.Channel.UnLockTableII(request)
        End Function
        
        ''' <summary>
        ''' Public entry for UnLockTableII. It takes and returns body types only.
        ''' </summary>
        Function UnLockTableII(ByVal UnLockTableII1 As GalteVik.OpenControl.UnLockTableII) As GalteVik.OpenControl.UnLockTableIIR
            Dim inValue As GalteVik.OpenControl.UnLockTableIIRequest = New GalteVik.OpenControl.UnLockTableIIRequest
            inValue.UnLockTableII = UnLockTableII1
            Dim retVal As GalteVik.OpenControl.UnLockTableIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).UnLockTableII(inValue)
            Return retVal.UnLockTableIIR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetOriginTabRecordII.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetOriginTabRecordII(ByVal request As GalteVik.OpenControl.GetOriginTabRecordIIRequest) As GalteVik.OpenControl.GetOriginTabRecordIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetOriginTabRecordII
            ' Runs on the caller's thread, taking as long as the network round trip plus the
            ' service's own processing.
            Return MyBase.Channel.GetOriginTabRecordII(request)
        End Function
        
        ''' <summary>
        ''' Builds the GetOriginTabRecordIIRequest, sends it through the interface member, and
        ''' returns the reply body. There are no other steps.
        ''' </summary>
        Function GetOriginTabRecordII(ByVal GetOriginTabRecordII1 As GalteVik.OpenControl.GetOriginTabRecordII) As GalteVik.OpenControl.GetOriginTabRecordIIR
            Dim inValue As GalteVik.OpenControl.GetOriginTabRecordIIRequest = New GalteVik.OpenControl.GetOriginTabRecordIIRequest
            inValue.GetOriginTabRecordII = GetOriginTabRecordII1
            Dim retVal As GalteVik.OpenControl.GetOriginTabRecordIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetOriginTabRecordII(inValue)
            ' The returned GetOriginTabRecordIIR is a new object on each call, so two results may
            ' be compared without one overwriting the other.
            Return retVal.GetOriginTabRecordIIR
        End Function
        
        ''' <summary>
        ''' Interface member for SetOriginTabRecordII.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetOriginTabRecordII(ByVal request As GalteVik.OpenControl.SetOriginTabRecordIIRequest) As GalteVik.OpenControl.SetOriginTabRecordIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetOriginTabRecordII
            ' The request is written to the wire as part of this call, so changes to the body
            ' object after the call returns do not reach the service.
            Return MyBase.Channel.SetOriginTabRecordII(request)
        End Function
        
        ''' <summary>
        ''' The caller's body is sent once. On TimeoutException the service may already have applied
        ''' it, so repeating the call can apply it again.
        ''' </summary>
        Function SetOriginTabRecordII(ByVal SetOriginTabRecordII1 As GalteVik.OpenControl.SetOriginTabRecordII) As GalteVik.OpenControl.SetOriginTabRecordIIR
            Dim inValue As GalteVik.OpenControl.SetOriginTabRecordIIRequest = New GalteVik.OpenControl.SetOriginTabRecordIIRequest
            inValue.SetOriginTabRecordII = SetOriginTabRecordII1
            Dim retVal As GalteVik.OpenControl.SetOriginTabRecordIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetOriginTabRecordII(inValue)
            Return retVal.SetOriginTabRecordIIR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetToolTabRecordII. It forwards the wrapper untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetToolTabRecordII(ByVal request As GalteVik.OpenControl.GetToolTabRecordIIRequest) As GalteVik.OpenControl.GetToolTabRecordIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetToolTabRecordII
            ' If the reply exceeds the client's MaxReceivedMessageSize, the channel discards it
            ' and throws, although the service finished the request.
            Return MyBase.Channel.GetToolTabRecordII(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetToolTabRecordII, following the wrap, call through the interface,
        ''' unwrap sequence of every public method in this class.
        ''' </summary>
        Function GetToolTabRecordII(ByVal GetToolTabRecordII1 As GalteVik.OpenControl.GetToolTabRecordII) As GalteVik.OpenControl.GetToolTabRecordIIR
            Dim inValue As GalteVik.OpenControl.GetToolTabRecordIIRequest = New GalteVik.OpenControl.GetToolTabRecordIIRequest
            inValue.GetToolTabRecordII = GetToolTabRecordII1
            Dim retVal As GalteVik.OpenControl.GetToolTabRecordIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetToolTabRecordII(inValue)
            Return retVal.GetToolTabRecordIIR
        End Function
        
        ''' <summary>
        ''' Interface member for SetToolTabRecordII.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetToolTabRecordII(ByVal request As GalteVik.OpenControl.SetToolTabRecordIIRequest) As GalteVik.OpenControl.SetToolTabRecordIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetToolTabRecordII
            ' Exceptions from the binding arrive here unchanged. No default value is substituted
            ' when the call fails.
            Return MyBase.Channel.SetToolTabRecordII(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetToolTabRecordII. No check is made on SetToolTabRecordII1, and
        ''' nothing stops two threads from calling it at the same time on this client.
        ''' </summary>
        Function SetToolTabRecordII(ByVal SetToolTabRecordII1 As GalteVik.OpenControl.SetToolTabRecordII) As GalteVik.OpenControl.SetToolTabRecordIIR
            Dim inValue As GalteVik.OpenControl.SetToolTabRecordIIRequest = New GalteVik.OpenControl.SetToolTabRecordIIRequest
            inValue.SetToolTabRecordII = SetToolTabRecordII1
            Dim retVal As GalteVik.OpenControl.SetToolTabRecordIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetToolTabRecordII(inValue)
            ' The reply body is returned whether or not it reports success. Reading that outcome
            ' is up to the caller.
            Return retVal.SetToolTabRecordIIR
        End Function
        
        ''' <summary>
        ''' Interface-side member for GetOffsetTabRecordII.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetOffsetTabRecordII(ByVal request As GalteVik.OpenControl.GetOffsetTabRecordIIRequest) As GalteVik.OpenControl.GetOffsetTabRecordIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetOffsetTabRecordII
            ' Uses the same channel as every other operation on this instance, so a fault caused
            ' by any earlier call also stops this one.
            Return MyBase.Channel.GetOffsetTabRecordII(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetOffsetTabRecordII. The request wrapper is filled before the
        ''' interface call because the channel serializes it during that call.
        ''' </summary>
        Function GetOffsetTabRecordII(ByVal GetOffsetTabRecordII1 As GalteVik.OpenControl.GetOffsetTabRecordII) As GalteVik.OpenControl.GetOffsetTabRecordIIR
            Dim inValue As GalteVik.OpenControl.GetOffsetTabRecordIIRequest = New GalteVik.OpenControl.GetOffsetTabRecordIIRequest
            inValue.GetOffsetTabRecordII = GetOffsetTabRecordII1
            Dim retVal As GalteVik.OpenControl.GetOffsetTabRecordIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetOffsetTabRecordII(inValue)
            Return retVal.GetOffsetTabRecordIIR
        End Function
        
        ''' <summary>
        ''' Interface member for SetOffsetTabRecordII, reached through the cast in the public method
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetOffsetTabRecordII(ByVal request As GalteVik.OpenControl.SetOffsetTabRecordIIRequest) As GalteVik.OpenControl.SetOffsetTabRecordIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetOffsetTabRecordII
            ' A TimeoutException here leaves the outcome unknown. Reading the value back with the
            ' matching get operation is the only way this client offers to learn it.
            Return MyBase.Channel.SetOffsetTabRecordII(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetOffsetTabRecordII, returning only the SetOffsetTabRecordIIR body of
        ''' the reply.
        ''' </summary>
        Function SetOffsetTabRecordII(ByVal SetOffsetTabRecordII1 As GalteVik.OpenControl.SetOffsetTabRecordII) As GalteVik.OpenControl.SetOffsetTabRecordIIR
            Dim inValue As GalteVik.OpenControl.SetOffsetTabRecordIIRequest = New GalteVik.OpenControl.SetOffsetTabRecordIIRequest
            inValue.SetOffsetTabRecordII = SetOffsetTabRecordII1
            Dim retVal As GalteVik.OpenControl.SetOffsetTabRecordIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetOffsetTabRecordII(inValue)
            Return retVal.SetOffsetTabRecordIIR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetUserTabRecordII.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetUserTabRecordII(ByVal request As GalteVik.OpenControl.GetUserTabRecordIIRequest) As GalteVik.OpenControl.GetUserTabRecordIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetUserTabRecordII
            ' The call returns only after the whole reply has been received and deserialized. No
            ' partial result is available if it fails midway.
            Return MyBase.Channel.GetUserTabRecordII(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetUserTabRecordII. Nothing here caches an earlier answer, so every
        ''' call reaches the service.
        ''' </summary>
        Function GetUserTabRecordII(ByVal GetUserTabRecordII1 As GalteVik.OpenControl.GetUserTabRecordII) As GalteVik.OpenControl.GetUserTabRecordIIR
            Dim inValue As GalteVik.OpenControl.GetUserTabRecordIIRequest = New GalteVik.OpenControl.GetUserTabRecordIIRequest
            inValue.GetUserTabRecordII = GetUserTabRecordII1
            Dim retVal As GalteVik.OpenControl.GetUserTabRecordIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetUserTabRecordII(inValue)
            Return retVal.GetUserTabRecordIIR
        End Function
        
        ''' <summary>
        ''' Interface member for SetUserTabRecordII.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetUserTabRecordII(ByVal request As GalteVik.OpenControl.SetUserTabRecordIIRequest) As GalteVik.OpenControl.SetUserTabRecordIIResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetUserTabRecordII
            ' Forwarded as is. A fault from the service, such as a rejected argument, surfaces as
            ' FaultException here.
            Return MyBase.Channel.SetUserTabRecordII(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetUserTabRecordII. The argument object is not kept after the call, so
        ''' the caller may change it for the next request.
        ''' </summary>
        Function SetUserTabRecordII(ByVal SetUserTabRecordII1 As GalteVik.OpenControl.SetUserTabRecordII) As GalteVik.OpenControl.SetUserTabRecordIIR
            Dim inValue As GalteVik.OpenControl.SetUserTabRecordIIRequest = New GalteVik.OpenControl.SetUserTabRecordIIRequest
            inValue.SetUserTabRecordII = SetUserTabRecordII1
            Dim retVal As GalteVik.OpenControl.SetUserTabRecordIIResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetUserTabRecordII(inValue)
            Return retVal.SetUserTabRecordIIR
        End Function
        
        ''' <summary>
        ''' Interface-side member for SaveTables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SaveTables(ByVal request As GalteVik.OpenControl.SaveTablesRequest) As GalteVik.OpenControl.SaveTablesResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SaveTables
            ' The binding's SendTimeout bounds the wait for the reply, and long service-side work
            ' counts against it. With the one-minute default, work that takes seventy seconds ends
            ' in TimeoutException here.
            Return MyBase.Channel.SaveTables(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SaveTables. A failed call may still have been carried out, as with
        ''' every operation sent through this client.
        ''' </summary>
        Function SaveTables(ByVal SaveTables1 As GalteVik.OpenControl.SaveTables) As GalteVik.OpenControl.SaveTablesR
            Dim inValue As GalteVik.OpenControl.SaveTablesRequest = New GalteVik.OpenControl.SaveTablesRequest
            inValue.SaveTables = SaveTables1
            Dim retVal As GalteVik.OpenControl.SaveTablesResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SaveTables(inValue)
            Return retVal.SaveTablesR
        End Function
        
        ''' <summary>
        ''' Interface member for RestoreSingleTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_RestoreSingleTable(ByVal request As GalteVik.OpenControl.RestoreSingleTableRequest) As GalteVik.OpenControl.RestoreSingleTableResponse Implements GalteVik.OpenControl.OPENcontrolPortType.RestoreSingleTable
            ' Blocks until the reply arrives, with no cancellation path. Aborting the client from
            ' another thread is the only way to end the wait early.
            Return MyBase.Channel.RestoreSingleTable(request)
        End Function
        
        ''' <summary>
        ''' Public entry for RestoreSingleTable, built the same way as the other public methods with
        ''' no operation-specific logic.
        ''' </summary>
        Function RestoreSingleTable(ByVal RestoreSingleTable1 As GalteVik.OpenControl.RestoreSingleTable) As GalteVik.OpenControl.RestoreSingleTableR
            Dim inValue As GalteVik.OpenControl.RestoreSingleTableRequest = New GalteVik.OpenControl.RestoreSingleTableRequest
            inValue.RestoreSingleTable = RestoreSingleTable1
            Dim retVal As GalteVik.OpenControl.RestoreSingleTableResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).RestoreSingleTable(inValue)
            Return retVal.RestoreSingleTableR
        End Function
        
        ''' <summary>
        ''' Interface-side half of SaveSingleTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SaveSingleTable(ByVal request As GalteVik.OpenControl.SaveSingleTableRequest) As GalteVik.OpenControl.SaveSingleTableResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SaveSingleTable
            ' Any exception type the channel produces reaches the caller of SaveSingleTable
            ' directly, since nothing between here and there catches it.
            Return MyBase.Channel.SaveSingleTable(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SaveSingleTable. A Nothing argument is placed in the wrapper and sent
        ''' rather than rejected.
        ''' </summary>
        Function SaveSingleTable(ByVal SaveSingleTable1 As GalteVik.OpenControl.SaveSingleTable) As GalteVik.OpenControl.SaveSingleTableR
            Dim inValue As GalteVik.OpenControl.SaveSingleTableRequest = New GalteVik.OpenControl.SaveSingleTableRequest
            inValue.SaveSingleTable = SaveSingleTable1
            Dim retVal As GalteVik.OpenControl.SaveSingleTableResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SaveSingleTable(inValue)
            Return retVal.SaveSingleTableR
        End Function
        
        ''' <summary>
        ''' Interface member for SaveBackupMemory.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SaveBackupMemory(ByVal request As GalteVik.OpenControl.SaveBackupMemoryRequest) As GalteVik.OpenControl.SaveBackupMemoryResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SaveBackupMemory
            ' Subject to the same SendTimeout as every other call. Operations whose service-side
            ' work takes long need the binding's timeout raised for this whole client.
            Return MyBase.Channel.SaveBackupMemory(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SaveBackupMemory, which returns only the SaveBackupMemoryR body of the
        ''' reply.
        ''' </summary>
        Function SaveBackupMemory(ByVal SaveBackupMemory1 As GalteVik.OpenControl.SaveBackupMemory) As GalteVik.OpenControl.SaveBackupMemoryR
            Dim inValue As GalteVik.OpenControl.SaveBackupMemoryRequest = New GalteVik.OpenControl.SaveBackupMemoryRequest
            inValue.SaveBackupMemory = SaveBackupMemory1
            Dim retVal As GalteVik.OpenControl.SaveBackupMemoryResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SaveBackupMemory(inValue)
            Return retVal.SaveBackupMemoryR
        End Function
        
        ''' <summary>
        ''' Interface-side member for RestoreBackupMemory.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_RestoreBackupMemory(ByVal request As GalteVik.OpenControl.RestoreBackupMemoryRequest) As GalteVik.OpenControl.RestoreBackupMemoryResponse Implements GalteVik.OpenControl.OPENcontrolPortType.RestoreBackupMemory
            ' If the connection drops after the request was sent, the caller sees a
            ' CommunicationException with no way to tell from this client whether the service
            ' acted.
            Return MyBase.Channel.RestoreBackupMemory(request)
        End Function
        
        ''' <summary>
        ''' Public entry for RestoreBackupMemory. The body goes in, is sent, and the reply body
        ''' comes back, with no retry.
        ''' </summary>
        Function RestoreBackupMemory(ByVal RestoreBackupMemory1 As GalteVik.OpenControl.RestoreBackupMemory) As GalteVik.OpenControl.RestoreBackupMemoryR
            Dim inValue As GalteVik.OpenControl.RestoreBackupMemoryRequest = New GalteVik.OpenControl.RestoreBackupMemoryRequest
            inValue.RestoreBackupMemory = RestoreBackupMemory1
            Dim retVal As GalteVik.OpenControl.RestoreBackupMemoryResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).RestoreBackupMemory(inValue)
            Return retVal.RestoreBackupMemoryR
        End Function
        
        ''' <summary>
        ''' Interface member for Cycle.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_Cycle(ByVal request As GalteVik.OpenControl.CycleRequest) As GalteVik.OpenControl.CycleResponse Implements GalteVik.OpenControl.OPENcontrolPortType.Cycle
            ' Returns once the service has replied. The reply only tells that the request was
            ' answered, whatever the service does afterwards.
            Return MyBase.Channel.Cycle(request)
        End Function
        
        ''' <summary>
        ''' Public entry for Cycle. Repeating the call after an error sends a new, independent
        ''' request.
        ''' </summary>
        Function Cycle(ByVal Cycle1 As GalteVik.OpenControl.Cycle) As GalteVik.OpenControl.CycleR
            Dim inValue As GalteVik.OpenControl.CycleRequest = New GalteVik.OpenControl.CycleRequest
            inValue.Cycle = Cycle1
            Dim retVal As GalteVik.OpenControl.CycleResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).Cycle(inValue)
            Return retVal.CycleR
        End Function
        
        ''' <summary>
        ''' Interface-side half of SyncroCycle.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SyncroCycle(ByVal request As GalteVik.OpenControl.SyncroCycleRequest) As GalteVik.OpenControl.SyncroCycleResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SyncroCycle
            ' Sent on the same channel as all other operations. This class adds no ordering or
            ' coordination between SyncroCycle and any other call.
            Return MyBase.Channel.SyncroCycle(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SyncroCycle, wrapping SyncroCycle1 in a new SyncroCycleRequest each
        ''' time.
        ''' </summary>
        Function SyncroCycle(ByVal SyncroCycle1 As GalteVik.OpenControl.SyncroCycle) As GalteVik.OpenControl.SyncroCycleR
            Dim inValue As GalteVik.OpenControl.SyncroCycleRequest = New GalteVik.OpenControl.SyncroCycleRequest
            inValue.SyncroCycle = SyncroCycle1
            Dim retVal As GalteVik.OpenControl.SyncroCycleResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SyncroCycle(inValue)
            Return retVal.SyncroCycleR
        End Function
        
        ''' <summary>
        ''' Interface member for Reset. It is not related to any ClientBase state; calling it does
        ''' not reset or reopen the client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_Reset(ByVal request As GalteVik.OpenControl.ResetRequest) As GalteVik.OpenControl.ResetResponse Implements GalteVik.OpenControl.OPENcontrolPortType.Reset
            ' A failure here leaves the client in whatever state the channel reached. Check State
            ' before sending further calls on it.
            Return MyBase.Channel.Reset(request)
        End Function
        
        ''' <summary>
        ''' Public entry for Reset. This name belongs to the contract operation only; it does not
        ''' touch this client's own connection.
        ''' </summary>
        Function Reset(ByVal Reset1 As GalteVik.OpenControl.Reset) As GalteVik.OpenControl.ResetR
            Dim inValue As GalteVik.OpenControl.ResetRequest = New GalteVik.OpenControl.ResetRequest
            inValue.Reset = Reset1
            Dim retVal As GalteVik.OpenControl.ResetResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).Reset(inValue)
            Return retVal.ResetR
        End Function
        
        ''' <summary>
        ''' Interface-side member for Hold.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_Hold(ByVal request As GalteVik.OpenControl.HoldRequest) As GalteVik.OpenControl.HoldResponse Implements GalteVik.OpenControl.OPENcontrolPortType.Hold
            ' Like every call here it waits for the reply. On a slow link the request may reach
            ' the service well before this method returns.
            Return MyBase.Channel.Hold(request)
        End Function
        
        ''' <summary>
        ''' Public entry for Hold. No local state changes, so the client stays ready for the next
        ''' call whatever the service answers.
        ''' </summary>
        Function Hold(ByVal Hold1 As GalteVik.OpenControl.Hold) As GalteVik.OpenControl.HoldR
            Dim inValue As GalteVik.OpenControl.HoldRequest = New GalteVik.OpenControl.HoldRequest
            inValue.Hold = Hold1
            Dim retVal As GalteVik.OpenControl.HoldResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).Hold(inValue)
            Return retVal.HoldR
        End Function
        
        ''' <summary>
        ''' Interface member for SetFeedManOver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetFeedManOver(ByVal request As GalteVik.OpenControl.SetFeedManOverRequest) As GalteVik.OpenControl.SetFeedManOverResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetFeedManOver
            ' Forwards the SetFeedManOverRequest. Its body value is not range-checked anywhere in
            ' this class.
            Return MyBase.Channel.SetFeedManOver(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetFeedManOver. Values out of the range the service accepts are
        ''' reported only through the reply or a fault.
        ''' </summary>
        Function SetFeedManOver(ByVal SetFeedManOver1 As GalteVik.OpenControl.SetFeedManOver) As GalteVik.OpenControl.SetFeedManOverR
            Dim inValue As GalteVik.OpenControl.SetFeedManOverRequest = New GalteVik.OpenControl.SetFeedManOverRequest
            inValue.SetFeedManOver = SetFeedManOver1
            Dim retVal As GalteVik.OpenControl.SetFeedManOverResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetFeedManOver(inValue)
            Return retVal.SetFeedManOverR
        End Function
        
        ''' <summary>
        ''' Interface-side half of SetFeedRateOver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetFeedRateOver(ByVal request As GalteVik.OpenControl.SetFeedRateOverRequest) As GalteVik.OpenControl.SetFeedRateOverResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetFeedRateOver
            ' An exception here carries no indication of which part of the round trip failed,
            ' beyond its type.
            Return MyBase.Channel.SetFeedRateOver(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetFeedRateOver. Its argument is passed through without conversion or
        ''' checks.
        ''' </summary>
        Function SetFeedRateOver(ByVal SetFeedRateOver1 As GalteVik.OpenControl.SetFeedRateOver) As GalteVik.OpenControl.SetFeedRateOverR
            Dim inValue As GalteVik.OpenControl.SetFeedRateOverRequest = New GalteVik.OpenControl.SetFeedRateOverRequest
            inValue.SetFeedRateOver = SetFeedRateOver1
            Dim retVal As GalteVik.OpenControl.SetFeedRateOverResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetFeedRateOver(inValue)
            Return retVal.SetFeedRateOverR
        End Function
        
        ''' <summary>
        ''' Interface member for SetFeedRapidOver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetFeedRapidOver(ByVal request As GalteVik.OpenControl.SetFeedRapidOverRequest) As GalteVik.OpenControl.SetFeedRapidOverResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetFeedRapidOver
            ' Sent synchronously. Calls from several threads are not serialized by this class, so
            ' their order of arrival at the service is not guaranteed.
            Return MyBase.Channel.SetFeedRapidOver(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetFeedRapidOver, returning the SetFeedRapidOverR body.
        ''' </summary>
        Function SetFeedRapidOver(ByVal SetFeedRapidOver1 As GalteVik.OpenControl.SetFeedRapidOver) As GalteVik.OpenControl.SetFeedRapidOverR
            Dim inValue As GalteVik.OpenControl.SetFeedRapidOverRequest = New GalteVik.OpenControl.SetFeedRapidOverRequest
            inValue.SetFeedRapidOver = SetFeedRapidOver1
            Dim retVal As GalteVik.OpenControl.SetFeedRapidOverResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetFeedRapidOver(inValue)
            Return retVal.SetFeedRapidOverR
        End Function
        
        ''' <summary>
        ''' Interface-side member for SetSpeedRateOver.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetSpeedRateOver(ByVal request As GalteVik.OpenControl.SetSpeedRateOverRequest) As GalteVik.OpenControl.SetSpeedRateOverResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetSpeedRateOver
            ' Passes the wrapper on without modification. Any rejection comes from the service.
            Return MyBase.Channel.SetSpeedRateOver(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetSpeedRateOver. The argument is not copied, so changing it on another
        ''' thread during the call changes what is sent.
        ''' </summary>
        Function SetSpeedRateOver(ByVal SetSpeedRateOver1 As GalteVik.OpenControl.SetSpeedRateOver) As GalteVik.OpenControl.SetSpeedRateOverR
            Dim inValue As GalteVik.OpenControl.SetSpeedRateOverRequest = New GalteVik.OpenControl.SetSpeedRateOverRequest
            inValue.SetSpeedRateOver = SetSpeedRateOver1
            Dim retVal As GalteVik.OpenControl.SetSpeedRateOverResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetSpeedRateOver(inValue)
            Return retVal.SetSpeedRateOverR
        End Function
        
        ''' <summary>
        ''' Interface member for SetManMovDirection.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetManMovDirection(ByVal request As GalteVik.OpenControl.SetManMovDirectionRequest) As GalteVik.OpenControl.SetManMovDirectionResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetManMovDirection
            ' A timeout here does not cancel anything already started by the service. It only ends
            ' the client's wait.
            Return MyBase.Channel.SetManMovDirection(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetManMovDirection. The body is sent once per call, with no duplicate
        ''' suppression.
        ''' </summary>
        Function SetManMovDirection(ByVal SetManMovDirection1 As GalteVik.OpenControl.SetManMovDirection) As GalteVik.OpenControl.SetManMovDirectionR
            Dim inValue As GalteVik.OpenControl.SetManMovDirectionRequest = New GalteVik.OpenControl.SetManMovDirectionRequest
            inValue.SetManMovDirection = SetManMovDirection1
            Dim retVal As GalteVik.OpenControl.SetManMovDirectionResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetManMovDirection(inValue)
            Return retVal.SetManMovDirectionR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetVarJOG.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetVarJOG(ByVal request As GalteVik.OpenControl.GetVarJOGRequest) As GalteVik.OpenControl.GetVarJOGResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetVarJOG
            ' The reply travels back on the same connection and is read fully before this returns.
            Return MyBase.Channel.GetVarJOG(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetVarJOG. Nothing is cached, so each call costs a full round trip.
        ''' </summary>
        Function GetVarJOG(ByVal GetVarJOG1 As GalteVik.OpenControl.GetVarJOG) As GalteVik.OpenControl.GetVarJOGR
            Dim inValue As GalteVik.OpenControl.GetVarJOGRequest = New GalteVik.OpenControl.GetVarJOGRequest
            inValue.GetVarJOG = GetVarJOG1
            Dim retVal As GalteVik.OpenControl.GetVarJOGResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetVarJOG(inValue)
            Return retVal.GetVarJOGR
        End Function
        
        ''' <summary>
        ''' Interface member for SetVarJOG.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetVarJOG(ByVal request As GalteVik.OpenControl.SetVarJOGRequest) As GalteVik.OpenControl.SetVarJOGResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetVarJOG
            ' A fault or timeout from this call is not followed by any rollback in this class.
            Return MyBase.Channel.SetVarJOG(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetVarJOG, wrapping SetVarJOG1 in a new request wrapper.
        ''' </summary>
        Function SetVarJOG(ByVal SetVarJOG1 As GalteVik.OpenControl.SetVarJOG) As GalteVik.OpenControl.SetVarJOGR
            Dim inValue As GalteVik.OpenControl.SetVarJOGRequest = New GalteVik.OpenControl.SetVarJOGRequest
            inValue.SetVarJOG = SetVarJOG1
            Dim retVal As GalteVik.OpenControl.SetVarJOGResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetVarJOG(inValue)
            Return retVal.SetVarJOGR
        End Function
        
        ''' <summary>
        ''' Interface-side member for SetVarUAS.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetVarUAS(ByVal request As GalteVik.OpenControl.SetVarUASRequest) As GalteVik.OpenControl.SetVarUASResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetVarUAS
            ' The channel is created on first use by whichever operation runs first, so this call
            ' may also pay the cost of opening the connection.
            Return MyBase.Channel.SetVarUAS(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetVarUAS. Its result is the SetVarUASR body, or Nothing if the reply
        ''' omits it.
        ''' </summary>
        Function SetVarUAS(ByVal SetVarUAS1 As GalteVik.OpenControl.SetVarUAS) As GalteVik.OpenControl.SetVarUASR
            Dim inValue As GalteVik.OpenControl.SetVarUASRequest = New GalteVik.OpenControl.SetVarUASRequest
            inValue.SetVarUAS = SetVarUAS1
            Dim retVal As GalteVik.OpenControl.SetVarUASResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetVarUAS(inValue)
            Return retVal.SetVarUASR
        End Function
        
        ''' <summary>
        ''' Interface member for GetVarRCM.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetVarRCM(ByVal request As GalteVik.OpenControl.GetVarRCMRequest) As GalteVik.OpenControl.GetVarRCMResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetVarRCM
            ' Two threads calling this on one client at once each get their own reply, correlated
            ' by the channel rather than by this class.
            Return MyBase.Channel.GetVarRCM(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetVarRCM, returning the reply body as a new object each time.
        ''' </summary>
        Function GetVarRCM(ByVal GetVarRCM1 As GalteVik.OpenControl.GetVarRCM) As GalteVik.OpenControl.GetVarRCMR
            Dim inValue As GalteVik.OpenControl.GetVarRCMRequest = New GalteVik.OpenControl.GetVarRCMRequest
            inValue.GetVarRCM = GetVarRCM1
            Dim retVal As GalteVik.OpenControl.GetVarRCMResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetVarRCM(inValue)
            Return retVal.GetVarRCMR
        End Function
        
        ''' <summary>
        ''' Interface-side half of SetVarRCM.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetVarRCM(ByVal request As GalteVik.OpenControl.SetVarRCMRequest) As GalteVik.OpenControl.SetVarRCMResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetVarRCM
            ' Any exception propagates unchanged. Code that retries must first make sure the
            ' client is not Faulted.
            Return MyBase.Channel.SetVarRCM(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetVarRCM. It takes a SetVarRCM body and returns a SetVarRCMR body,
        ''' with the wrappers kept inside.
        ''' </summary>
        Function SetVarRCM(ByVal SetVarRCM1 As GalteVik.OpenControl.SetVarRCM) As GalteVik.OpenControl.SetVarRCMR
            Dim inValue As GalteVik.OpenControl.SetVarRCMRequest = New GalteVik.OpenControl.SetVarRCMRequest
            inValue.SetVarRCM = SetVarRCM1
            Dim retVal As GalteVik.OpenControl.SetVarRCMResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetVarRCM(inValue)
            Return retVal.SetVarRCMR
        End Function
        
        ''' <summary>
        ''' Interface member for GetProcVarWord.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetProcVarWord(ByVal request As GalteVik.OpenControl.GetProcVarWordRequest) As GalteVik.OpenControl.GetProcVarWordResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetProcVarWord
            ' The request is self-contained. This class sends no earlier selection or context
            ' along with it.
            Return MyBase.Channel.GetProcVarWord(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetProcVarWord. The result reflects the service's answer at the moment
        ''' of the call only.
        ''' </summary>
        Function GetProcVarWord(ByVal GetProcVarWord1 As GalteVik.OpenControl.GetProcVarWord) As GalteVik.OpenControl.GetProcVarWordR
            Dim inValue As GalteVik.OpenControl.GetProcVarWordRequest = New GalteVik.OpenControl.GetProcVarWordRequest
            inValue.GetProcVarWord = GetProcVarWord1
            Dim retVal As GalteVik.OpenControl.GetProcVarWordResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetProcVarWord(inValue)
            Return retVal.GetProcVarWordR
        End Function
        
        ''' <summary>
        ''' Interface-side member for SetProcVarWord.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetProcVarWord(ByVal request As GalteVik.OpenControl.SetProcVarWordRequest) As GalteVik.OpenControl.SetProcVarWordResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetProcVarWord
            ' A FaultException here means the service received and answered the request. A
            ' CommunicationException does not tell whether it did.
            Return MyBase.Channel.SetProcVarWord(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetProcVarWord, using the same three steps as all the public methods
        ''' here.
        ''' </summary>
        Function SetProcVarWord(ByVal SetProcVarWord1 As GalteVik.OpenControl.SetProcVarWord) As GalteVik.OpenControl.SetProcVarWordR
            Dim inValue As GalteVik.OpenControl.SetProcVarWordRequest = New GalteVik.OpenControl.SetProcVarWordRequest
            inValue.SetProcVarWord = SetProcVarWord1
            Dim retVal As GalteVik.OpenControl.SetProcVarWordResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetProcVarWord(inValue)
            Return retVal.SetProcVarWordR
        End Function
        
        ''' <summary>
        ''' Interface member for GetProcVarDouble.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetProcVarDouble(ByVal request As GalteVik.OpenControl.GetProcVarDoubleRequest) As GalteVik.OpenControl.GetProcVarDoubleResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetProcVarDouble
            ' On the default binding limits, a reply larger than 65536 bytes fails here with a
            ' quota exception.
            Return MyBase.Channel.GetProcVarDouble(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetProcVarDouble. Its argument is not inspected before sending.
        ''' </summary>
        Function GetProcVarDouble(ByVal GetProcVarDouble1 As GalteVik.OpenControl.GetProcVarDouble) As GalteVik.OpenControl.GetProcVarDoubleR
            Dim inValue As GalteVik.OpenControl.GetProcVarDoubleRequest = New GalteVik.OpenControl.GetProcVarDoubleRequest
            inValue.GetProcVarDouble = GetProcVarDouble1
            Dim retVal As GalteVik.OpenControl.GetProcVarDoubleResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetProcVarDouble(inValue)
            Return retVal.GetProcVarDoubleR
        End Function
        
        ''' <summary>
        ''' Interface-side half of SetProcVarDouble.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetProcVarDouble(ByVal request As GalteVik.OpenControl.SetProcVarDoubleRequest) As GalteVik.OpenControl.SetProcVarDoubleResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetProcVarDouble
            ' Forwarded without a retry. Any repeat attempt belongs to the caller, who must weigh
            ' the chance the first call was applied.
            Return MyBase.Channel.SetProcVarDouble(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetProcVarDouble, returning only the SetProcVarDoubleR body.
        ''' </summary>
        Function SetProcVarDouble(ByVal SetProcVarDouble1 As GalteVik.OpenControl.SetProcVarDouble) As GalteVik.OpenControl.SetProcVarDoubleR
            Dim inValue As GalteVik.OpenControl.SetProcVarDoubleRequest = New GalteVik.OpenControl.SetProcVarDoubleRequest
            inValue.SetProcVarDouble = SetProcVarDouble1
            Dim retVal As GalteVik.OpenControl.SetProcVarDoubleResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetProcVarDouble(inValue)
            Return retVal.SetProcVarDoubleR
        End Function
        
        ''' <summary>
        ''' Interface member for SetMdiString.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetMdiString(ByVal request As GalteVik.OpenControl.SetMdiStringRequest) As GalteVik.OpenControl.SetMdiStringResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetMdiString
            ' A long string in the request is subject to the service's reader quotas and message
            ' size limit, not to any check in this client.
            Return MyBase.Channel.SetMdiString(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetMdiString. An empty or Nothing string inside the body is sent as
        ''' given.
        ''' </summary>
        Function SetMdiString(ByVal SetMdiString1 As GalteVik.OpenControl.SetMdiString) As GalteVik.OpenControl.SetMdiStringR
            Dim inValue As GalteVik.OpenControl.SetMdiStringRequest = New GalteVik.OpenControl.SetMdiStringRequest
            inValue.SetMdiString = SetMdiString1
            Dim retVal As GalteVik.OpenControl.SetMdiStringResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetMdiString(inValue)
            Return retVal.SetMdiStringR
        End Function
        
        ''' <summary>
        ''' Interface-side member for SetProcessMode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetProcessMode(ByVal request As GalteVik.OpenControl.SetProcessModeRequest) As GalteVik.OpenControl.SetProcessModeResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetProcessMode
            ' No client-side state records the mode, so later calls in this class do not know what
            ' was set here.
            Return MyBase.Channel.SetProcessMode(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetProcessMode, forwarding SetProcessMode1 inside a new wrapper.
        ''' </summary>
        Function SetProcessMode(ByVal SetProcessMode1 As GalteVik.OpenControl.SetProcessMode) As GalteVik.OpenControl.SetProcessModeR
            Dim inValue As GalteVik.OpenControl.SetProcessModeRequest = New GalteVik.OpenControl.SetProcessModeRequest
            inValue.SetProcessMode = SetProcessMode1
            Dim retVal As GalteVik.OpenControl.SetProcessModeResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetProcessMode(inValue)
            Return retVal.SetProcessModeR
        End Function
        
        ''' <summary>
        ''' Interface member for SelectProcess.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SelectProcess(ByVal request As GalteVik.OpenControl.SelectProcessRequest) As GalteVik.OpenControl.SelectProcessResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SelectProcess
            ' This client holds no current selection, so whatever this call selects is kept, if at
            ' all, on the service side.
            Return MyBase.Channel.SelectProcess(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SelectProcess. Calls from other threads or other clients between this
        ''' and a later call are not prevented here.
        ''' </summary>
        Function SelectProcess(ByVal SelectProcess1 As GalteVik.OpenControl.SelectProcess) As GalteVik.OpenControl.SelectProcessR
            Dim inValue As GalteVik.OpenControl.SelectProcessRequest = New GalteVik.OpenControl.SelectProcessRequest
            inValue.SelectProcess = SelectProcess1
            Dim retVal As GalteVik.OpenControl.SelectProcessResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SelectProcess(inValue)
            Return retVal.SelectProcessR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetSelectedProcess.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetSelectedProcess(ByVal request As GalteVik.OpenControl.GetSelectedProcessRequest) As GalteVik.OpenControl.GetSelectedProcessResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetSelectedProcess
            ' Forwarded to the channel. The answer comes entirely from the service, not from
            ' anything this class remembered after SelectProcess.
            Return MyBase.Channel.GetSelectedProcess(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetSelectedProcess, returning the GetSelectedProcessR body.
        ''' </summary>
        Function GetSelectedProcess(ByVal GetSelectedProcess1 As GalteVik.OpenControl.GetSelectedProcess) As GalteVik.OpenControl.GetSelectedProcessR
            Dim inValue As GalteVik.OpenControl.GetSelectedProcessRequest = New GalteVik.OpenControl.GetSelectedProcessRequest
            inValue.GetSelectedProcess = GetSelectedProcess1
            Dim retVal As GalteVik.OpenControl.GetSelectedProcessResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetSelectedProcess(inValue)
            Return retVal.GetSelectedProcessR
        End Function
        
        ''' <summary>
        ''' Interface member for SelectProcAxis.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SelectProcAxis(ByVal request As GalteVik.OpenControl.SelectProcAxisRequest) As GalteVik.OpenControl.SelectProcAxisResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SelectProcAxis
            ' Each call is independent at this level. Any link to an earlier SelectProcess lives
            ' outside this class.
            Return MyBase.Channel.SelectProcAxis(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SelectProcAxis. Nothing is validated before the request is sent.
        ''' </summary>
        Function SelectProcAxis(ByVal SelectProcAxis1 As GalteVik.OpenControl.SelectProcAxis) As GalteVik.OpenControl.SelectProcAxisR
            Dim inValue As GalteVik.OpenControl.SelectProcAxisRequest = New GalteVik.OpenControl.SelectProcAxisRequest
            inValue.SelectProcAxis = SelectProcAxis1
            Dim retVal As GalteVik.OpenControl.SelectProcAxisResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SelectProcAxis(inValue)
            Return retVal.SelectProcAxisR
        End Function
        
        ''' <summary>
        ''' Interface-side member for SelectPartProgram.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SelectPartProgram(ByVal request As GalteVik.OpenControl.SelectPartProgramRequest) As GalteVik.OpenControl.SelectPartProgramResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SelectPartProgram
            ' Sends the request and waits. A missing reply within SendTimeout raises
            ' TimeoutException.
            Return MyBase.Channel.SelectPartProgram(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SelectPartProgram, wrapping SelectPartProgram1 and unwrapping the
        ''' reply.
        ''' </summary>
        Function SelectPartProgram(ByVal SelectPartProgram1 As GalteVik.OpenControl.SelectPartProgram) As GalteVik.OpenControl.SelectPartProgramR
            Dim inValue As GalteVik.OpenControl.SelectPartProgramRequest = New GalteVik.OpenControl.SelectPartProgramRequest
            inValue.SelectPartProgram = SelectPartProgram1
            Dim retVal As GalteVik.OpenControl.SelectPartProgramResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SelectPartProgram(inValue)
            Return retVal.SelectPartProgramR
        End Function
        
        ''' <summary>
        ''' Interface member for SelectPartProgramFromDrive.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SelectPartProgramFromDrive(ByVal request As GalteVik.OpenControl.SelectPartProgramFromDriveRequest) As GalteVik.OpenControl.SelectPartProgramFromDriveResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SelectPartProgramFromDrive
            ' Passes the wrapper on as is. Any text inside its body is escaped for XML during
            ' serialization, so the caller passes it unescaped.
            Return MyBase.Channel.SelectPartProgramFromDrive(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SelectPartProgramFromDrive. The argument is not checked, so malformed
        ''' values are reported by the service.
        ''' </summary>
        Function SelectPartProgramFromDrive(ByVal SelectPartProgramFromDrive1 As GalteVik.OpenControl.SelectPartProgramFromDrive) As GalteVik.OpenControl.SelectPartProgramFromDriveR
            Dim inValue As GalteVik.OpenControl.SelectPartProgramFromDriveRequest = New GalteVik.OpenControl.SelectPartProgramFromDriveRequest
            inValue.SelectPartProgramFromDrive = SelectPartProgramFromDrive1
            Dim retVal As GalteVik.OpenControl.SelectPartProgramFromDriveResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SelectPartProgramFromDrive(inValue)
            Return retVal.SelectPartProgramFromDriveR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetActivePartProgram.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetActivePartProgram(ByVal request As GalteVik.OpenControl.GetActivePartProgramRequest) As GalteVik.OpenControl.GetActivePartProgramResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetActivePartProgram
            ' Forwarded unchanged. The reply describes the service's state at the time it
            ' answered, which may change right after.
            Return MyBase.Channel.GetActivePartProgram(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetActivePartProgram, returning a fresh GetActivePartProgramR each
        ''' call.
        ''' </summary>
        Function GetActivePartProgram(ByVal GetActivePartProgram1 As GalteVik.OpenControl.GetActivePartProgram) As GalteVik.OpenControl.GetActivePartProgramR
            Dim inValue As GalteVik.OpenControl.GetActivePartProgramRequest = New GalteVik.OpenControl.GetActivePartProgramRequest
            inValue.GetActivePartProgram = GetActivePartProgram1
            Dim retVal As GalteVik.OpenControl.GetActivePartProgramResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetActivePartProgram(inValue)
            Return retVal.GetActivePartProgramR
        End Function
        
        ''' <summary>
        ''' Interface member for GetPartProgramLines.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetPartProgramLines(ByVal request As GalteVik.OpenControl.GetPartProgramLinesRequest) As GalteVik.OpenControl.GetPartProgramLinesResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetPartProgramLines
            ' The whole reply is buffered before deserialization, so memory use grows with the
            ' reply size up to the received-message limit.
            Return MyBase.Channel.GetPartProgramLines(request)
        End Function
        
        ''' <summary>
        ''' The whole reply arrives as one message. If it exceeds the binding's
        ''' MaxReceivedMessageSize (65536 bytes unless raised), the client rejects it with a quota
        ''' exception, even though the service completed the call.
        ''' </summary>
        Function GetPartProgramLines(ByVal GetPartProgramLines1 As GalteVik.OpenControl.GetPartProgramLines) As GalteVik.OpenControl.GetPartProgramLinesR
            ' Built anew per call, so paging through results by repeated calls sends a full
            ' request every time.
            Dim inValue As GalteVik.OpenControl.GetPartProgramLinesRequest = New GalteVik.OpenControl.GetPartProgramLinesRequest
            inValue.GetPartProgramLines = GetPartProgramLines1
            Dim retVal As GalteVik.OpenControl.GetPartProgramLinesResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetPartProgramLines(inValue)
            ' If the reply is rejected by the size quota, this line is never reached and no
            ' partial body is returned.
            Return retVal.GetPartProgramLinesR
        End Function
        
        ''' <summary>
        ''' Interface-side member for GetAxOriginNum.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetAxOriginNum(ByVal request As GalteVik.OpenControl.GetAxOriginNumRequest) As GalteVik.OpenControl.GetAxOriginNumResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetAxOriginNum
            ' Sent synchronously on the shared channel of this client.
            Return MyBase.Channel.GetAxOriginNum(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetAxOriginNum, taking a GetAxOriginNum body and returning its reply
        ''' counterpart.
        ''' </summary>
        Function GetAxOriginNum(ByVal GetAxOriginNum1 As GalteVik.OpenControl.GetAxOriginNum) As GalteVik.OpenControl.GetAxOriginNumR
            Dim inValue As GalteVik.OpenControl.GetAxOriginNumRequest = New GalteVik.OpenControl.GetAxOriginNumRequest
            inValue.GetAxOriginNum = GetAxOriginNum1
            Dim retVal As GalteVik.OpenControl.GetAxOriginNumResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetAxOriginNum(inValue)
            Return retVal.GetAxOriginNumR
        End Function
        
        ''' <summary>
        ''' Interface member for GetAxesPosition.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetAxesPosition(ByVal request As GalteVik.OpenControl.GetAxesPositionRequest) As GalteVik.OpenControl.GetAxesPositionResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetAxesPosition
            ' Each call is a full round trip. Polling it in a tight loop costs one request and one
            ' reply per iteration, with nothing batched by this class.
            Return MyBase.Channel.GetAxesPosition(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetAxesPosition. The result is a snapshot taken when the service
        ''' answered.
        ''' </summary>
        Function GetAxesPosition(ByVal GetAxesPosition1 As GalteVik.OpenControl.GetAxesPosition) As GalteVik.OpenControl.GetAxesPositionR
            Dim inValue As GalteVik.OpenControl.GetAxesPositionRequest = New GalteVik.OpenControl.GetAxesPositionRequest
            inValue.GetAxesPosition = GetAxesPosition1
            Dim retVal As GalteVik.OpenControl.GetAxesPositionResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetAxesPosition(inValue)
            Return retVal.GetAxesPositionR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetNcInfo1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetNcInfo1(ByVal request As GalteVik.OpenControl.GetNcInfo1Request) As GalteVik.OpenControl.GetNcInfo1Response Implements GalteVik.OpenControl.OPENcontrolPortType.GetNcInfo1
            ' Forwarded without change. Exceptions reach the caller with their original types.
            Return MyBase.Channel.GetNcInfo1(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetNcInfo1, returning only the GetNcInfo1R body.
        ''' </summary>
        Function GetNcInfo1(ByVal GetNcInfo11 As GalteVik.OpenControl.GetNcInfo1) As GalteVik.OpenControl.GetNcInfo1R
            Dim inValue As GalteVik.OpenControl.GetNcInfo1Request = New GalteVik.OpenControl.GetNcInfo1Request
            inValue.GetNcInfo1 = GetNcInfo11
            Dim retVal As GalteVik.OpenControl.GetNcInfo1Response = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetNcInfo1(inValue)
            Return retVal.GetNcInfo1R
        End Function
        
        ''' <summary>
        ''' Interface member for GetNcInfo2.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetNcInfo2(ByVal request As GalteVik.OpenControl.GetNcInfo2Request) As GalteVik.OpenControl.GetNcInfo2Response Implements GalteVik.OpenControl.OPENcontrolPortType.GetNcInfo2
            ' Shares the channel and therefore the fault state of every other operation on this
            ' client.
            Return MyBase.Channel.GetNcInfo2(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetNcInfo2. It is independent of GetNcInfo1 in this class; neither
        ''' calls the other.
        ''' </summary>
        Function GetNcInfo2(ByVal GetNcInfo21 As GalteVik.OpenControl.GetNcInfo2) As GalteVik.OpenControl.GetNcInfo2R
            Dim inValue As GalteVik.OpenControl.GetNcInfo2Request = New GalteVik.OpenControl.GetNcInfo2Request
            inValue.GetNcInfo2 = GetNcInfo21
            Dim retVal As GalteVik.OpenControl.GetNcInfo2Response = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetNcInfo2(inValue)
            Return retVal.GetNcInfo2R
        End Function
        
        ''' <summary>
        ''' Interface-side member for GetToolNames.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetToolNames(ByVal request As GalteVik.OpenControl.GetToolNamesRequest) As GalteVik.OpenControl.GetToolNamesResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetToolNames
            ' A reply with many strings counts against both the received-message size and, for
            ' each string, MaxStringContentLength on the client's binding.
            Return MyBase.Channel.GetToolNames(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetToolNames, returning the reply body as deserialized.
        ''' </summary>
        Function GetToolNames(ByVal GetToolNames1 As GalteVik.OpenControl.GetToolNames) As GalteVik.OpenControl.GetToolNamesR
            Dim inValue As GalteVik.OpenControl.GetToolNamesRequest = New GalteVik.OpenControl.GetToolNamesRequest
            inValue.GetToolNames = GetToolNames1
            Dim retVal As GalteVik.OpenControl.GetToolNamesResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetToolNames(inValue)
            Return retVal.GetToolNamesR
        End Function
        
        ''' <summary>
        ''' Interface member for GetProcessStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetProcessStatus(ByVal request As GalteVik.OpenControl.GetProcessStatusRequest) As GalteVik.OpenControl.GetProcessStatusResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetProcessStatus
            ' Each call asks the service again. No status is cached between calls.
            Return MyBase.Channel.GetProcessStatus(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetProcessStatus. A result of Nothing means the reply carried no
        ''' GetProcessStatusR element.
        ''' </summary>
        Function GetProcessStatus(ByVal GetProcessStatus1 As GalteVik.OpenControl.GetProcessStatus) As GalteVik.OpenControl.GetProcessStatusR
            Dim inValue As GalteVik.OpenControl.GetProcessStatusRequest = New GalteVik.OpenControl.GetProcessStatusRequest
            inValue.GetProcessStatus = GetProcessStatus1
            Dim retVal As GalteVik.OpenControl.GetProcessStatusResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetProcessStatus(inValue)
            Return retVal.GetProcessStatusR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetBlkNum.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetBlkNum(ByVal request As GalteVik.OpenControl.GetBlkNumRequest) As GalteVik.OpenControl.GetBlkNumResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetBlkNum
            ' Forwarded to the channel. A closed client throws here instead of reconnecting.
            Return MyBase.Channel.GetBlkNum(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetBlkNum, wrapping its argument and returning the GetBlkNumR body.
        ''' </summary>
        Function GetBlkNum(ByVal GetBlkNum1 As GalteVik.OpenControl.GetBlkNum) As GalteVik.OpenControl.GetBlkNumR
            Dim inValue As GalteVik.OpenControl.GetBlkNumRequest = New GalteVik.OpenControl.GetBlkNumRequest
            inValue.GetBlkNum = GetBlkNum1
            Dim retVal As GalteVik.OpenControl.GetBlkNumResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetBlkNum(inValue)
            Return retVal.GetBlkNumR
        End Function
        
        ''' <summary>
        ''' Interface member for ReadErrMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadErrMsg(ByVal request As GalteVik.OpenControl.ReadErrMsgRequest) As GalteVik.OpenControl.ReadErrMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadErrMsg
            ' If this fails with a transport error, reading any other state through the same
            ' client fails too until it is rebuilt.
            Return MyBase.Channel.ReadErrMsg(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ReadErrMsg. The returned body is a snapshot and does not update itself.
        ''' </summary>
        Function ReadErrMsg(ByVal ReadErrMsg1 As GalteVik.OpenControl.ReadErrMsg) As GalteVik.OpenControl.ReadErrMsgR
            Dim inValue As GalteVik.OpenControl.ReadErrMsgRequest = New GalteVik.OpenControl.ReadErrMsgRequest
            inValue.ReadErrMsg = ReadErrMsg1
            Dim retVal As GalteVik.OpenControl.ReadErrMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadErrMsg(inValue)
            Return retVal.ReadErrMsgR
        End Function
        
        ''' <summary>
        ''' Interface-side member for ReadPartProgramMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadPartProgramMsg(ByVal request As GalteVik.OpenControl.ReadPartProgramMsgRequest) As GalteVik.OpenControl.ReadPartProgramMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadPartProgramMsg
            ' Waits for the reply on the calling thread, up to the binding's SendTimeout.
            Return MyBase.Channel.ReadPartProgramMsg(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ReadPartProgramMsg, returning only the body element of the reply.
        ''' </summary>
        Function ReadPartProgramMsg(ByVal ReadPartProgramMsg1 As GalteVik.OpenControl.ReadPartProgramMsg) As GalteVik.OpenControl.ReadPartProgramMsgR
            Dim inValue As GalteVik.OpenControl.ReadPartProgramMsgRequest = New GalteVik.OpenControl.ReadPartProgramMsgRequest
            inValue.ReadPartProgramMsg = ReadPartProgramMsg1
            Dim retVal As GalteVik.OpenControl.ReadPartProgramMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadPartProgramMsg(inValue)
            Return retVal.ReadPartProgramMsgR
        End Function
        
        ''' <summary>
        ''' Interface member for GetGCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetGCode(ByVal request As GalteVik.OpenControl.GetGCodeRequest) As GalteVik.OpenControl.GetGCodeResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetGCode
            ' Forwarded without change. The reply's contents are not interpreted anywhere in this
            ' class.
            Return MyBase.Channel.GetGCode(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetGCode. Its argument is placed in a new GetGCodeRequest on every
        ''' call.
        ''' </summary>
        Function GetGCode(ByVal GetGCode1 As GalteVik.OpenControl.GetGCode) As GalteVik.OpenControl.GetGCodeR
            Dim inValue As GalteVik.OpenControl.GetGCodeRequest = New GalteVik.OpenControl.GetGCodeRequest
            inValue.GetGCode = GetGCode1
            Dim retVal As GalteVik.OpenControl.GetGCodeResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetGCode(inValue)
            Return retVal.GetGCodeR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetMCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetMCode(ByVal request As GalteVik.OpenControl.GetMCodeRequest) As GalteVik.OpenControl.GetMCodeResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetMCode
            ' Any fault from the service arrives here as FaultException and is not translated.
            Return MyBase.Channel.GetMCode(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetMCode, returning the GetMCodeR body or Nothing.
        ''' </summary>
        Function GetMCode(ByVal GetMCode1 As GalteVik.OpenControl.GetMCode) As GalteVik.OpenControl.GetMCodeR
            Dim inValue As GalteVik.OpenControl.GetMCodeRequest = New GalteVik.OpenControl.GetMCodeRequest
            inValue.GetMCode = GetMCode1
            Dim retVal As GalteVik.OpenControl.GetMCodeResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetMCode(inValue)
            Return retVal.GetMCodeR
        End Function
        
        ''' <summary>
        ''' Interface member for SkipPProgBlock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SkipPProgBlock(ByVal request As GalteVik.OpenControl.SkipPProgBlockRequest) As GalteVik.OpenControl.SkipPProgBlockResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SkipPProgBlock
            ' A retry after a timeout sends the request again. If the first one was applied, the
            ' service receives it twice.
            Return MyBase.Channel.SkipPProgBlock(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SkipPProgBlock. No local state tracks how often it has been called.
        ''' </summary>
        Function SkipPProgBlock(ByVal SkipPProgBlock1 As GalteVik.OpenControl.SkipPProgBlock) As GalteVik.OpenControl.SkipPProgBlockR
            Dim inValue As GalteVik.OpenControl.SkipPProgBlockRequest = New GalteVik.OpenControl.SkipPProgBlockRequest
            inValue.SkipPProgBlock = SkipPProgBlock1
            Dim retVal As GalteVik.OpenControl.SkipPProgBlockResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SkipPProgBlock(inValue)
            Return retVal.SkipPProgBlockR
        End Function
        
        ''' <summary>
        ''' Interface-side member for Ese.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_Ese(ByVal request As GalteVik.OpenControl.EseRequest) As GalteVik.OpenControl.EseResponse Implements GalteVik.OpenControl.OPENcontrolPortType.Ese
            ' Forwarded to the channel without any checks of the EseRequest.
            Return MyBase.Channel.Ese(request)
        End Function
        
        ''' <summary>
        ''' Public entry for Ese, wrapping Ese1 and returning EseR.
        ''' </summary>
        Function Ese(ByVal Ese1 As GalteVik.OpenControl.Ese) As GalteVik.OpenControl.EseR
            Dim inValue As GalteVik.OpenControl.EseRequest = New GalteVik.OpenControl.EseRequest
            inValue.Ese = Ese1
            Dim retVal As GalteVik.OpenControl.EseResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).Ese(inValue)
            Return retVal.EseR
        End Function
        
        ''' <summary>
        ''' Interface member for EseEx. It is a separate contract operation from Ese, and neither
        ''' calls the other in this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_EseEx(ByVal request As GalteVik.OpenControl.EseExRequest) As GalteVik.OpenControl.EseExResponse Implements GalteVik.OpenControl.OPENcontrolPortType.EseEx
            ' Shares the binding's timeouts and size limits with every other operation here.
            Return MyBase.Channel.EseEx(request)
        End Function
        
        ''' <summary>
        ''' Public entry for EseEx, returning only the EseExR body.
        ''' </summary>
        Function EseEx(ByVal EseEx1 As GalteVik.OpenControl.EseEx) As GalteVik.OpenControl.EseExR
            Dim inValue As GalteVik.OpenControl.EseExRequest = New GalteVik.OpenControl.EseExRequest
            inValue.EseEx = EseEx1
            Dim retVal As GalteVik.OpenControl.EseExResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).EseEx(inValue)
            Return retVal.EseExR
        End Function
        
        ''' <summary>
        ''' Interface-side half of Exe.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_Exe(ByVal request As GalteVik.OpenControl.ExeRequest) As GalteVik.OpenControl.ExeResponse Implements GalteVik.OpenControl.OPENcontrolPortType.Exe
            ' Blocks until the service answers or SendTimeout expires. Long service-side work
            ' needs a larger timeout on this client's binding.
            Return MyBase.Channel.Exe(request)
        End Function
        
        ''' <summary>
        ''' Public entry for Exe. The caller's body object is not retained once the call returns.
        ''' </summary>
        Function Exe(ByVal Exe1 As GalteVik.OpenControl.Exe) As GalteVik.OpenControl.ExeR
            Dim inValue As GalteVik.OpenControl.ExeRequest = New GalteVik.OpenControl.ExeRequest
            inValue.Exe = Exe1
            Dim retVal As GalteVik.OpenControl.ExeResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).Exe(inValue)
            Return retVal.ExeR
        End Function
        
        ''' <summary>
        ''' Interface member for AxesRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_AxesRef(ByVal request As GalteVik.OpenControl.AxesRefRequest) As GalteVik.OpenControl.AxesRefResponse Implements GalteVik.OpenControl.OPENcontrolPortType.AxesRef
            ' Returns once the reply arrives. The reply marks only the end of the exchange, not
            ' the end of any work the service may continue.
            Return MyBase.Channel.AxesRef(request)
        End Function
        
        ''' <summary>
        ''' Public entry for AxesRef. No retry or wait is added around the call.
        ''' </summary>
        Function AxesRef(ByVal AxesRef1 As GalteVik.OpenControl.AxesRef) As GalteVik.OpenControl.AxesRefR
            Dim inValue As GalteVik.OpenControl.AxesRefRequest = New GalteVik.OpenControl.AxesRefRequest
            inValue.AxesRef = AxesRef1
            Dim retVal As GalteVik.OpenControl.AxesRefResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).AxesRef(inValue)
            Return retVal.AxesRefR
        End Function
        
        ''' <summary>
        ''' Interface-side member for DncInit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_DncInit(ByVal request As GalteVik.OpenControl.DncInitRequest) As GalteVik.OpenControl.DncInitResponse Implements GalteVik.OpenControl.OPENcontrolPortType.DncInit
            ' This class keeps no record of the DncInit call. Later DncData, DncEof or DncStop
            ' calls carry only what the caller puts in their bodies.
            Return MyBase.Channel.DncInit(request)
        End Function
        
        ''' <summary>
        ''' Public entry for DncInit. If it fails, nothing here prevents the caller from going on to
        ''' DncData.
        ''' </summary>
        Function DncInit(ByVal DncInit1 As GalteVik.OpenControl.DncInit) As GalteVik.OpenControl.DncInitR
            Dim inValue As GalteVik.OpenControl.DncInitRequest = New GalteVik.OpenControl.DncInitRequest
            inValue.DncInit = DncInit1
            Dim retVal As GalteVik.OpenControl.DncInitResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).DncInit(inValue)
            Return retVal.DncInitR
        End Function
        
        ''' <summary>
        ''' Interface member for DncData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_DncData(ByVal request As GalteVik.OpenControl.DncDataRequest) As GalteVik.OpenControl.DncDataResponse Implements GalteVik.OpenControl.OPENcontrolPortType.DncData
            ' Each DncData call is a separate request-reply exchange. The channel gives no
            ' guarantee about data split across calls beyond the order the caller sends them on
            ' one thread.
            Return MyBase.Channel.DncData(request)
        End Function
        
        ''' <summary>
        ''' Public entry for DncData. A timeout here leaves unknown whether this piece reached the
        ''' service, so resending it may duplicate it.
        ''' </summary>
        Function DncData(ByVal DncData1 As GalteVik.OpenControl.DncData) As GalteVik.OpenControl.DncDataR
            Dim inValue As GalteVik.OpenControl.DncDataRequest = New GalteVik.OpenControl.DncDataRequest
            inValue.DncData = DncData1
            Dim retVal As GalteVik.OpenControl.DncDataResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).DncData(inValue)
            Return retVal.DncDataR
        End Function
        
        ''' <summary>
        ''' Interface-side half of DncEof.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_DncEof(ByVal request As GalteVik.OpenControl.DncEofRequest) As GalteVik.OpenControl.DncEofResponse Implements GalteVik.OpenControl.OPENcontrolPortType.DncEof
            ' Forwarded without change. Nothing in this class checks that DncInit came first.
            Return MyBase.Channel.DncEof(request)
        End Function
        
        ''' <summary>
        ''' Public entry for DncEof, returning the DncEofR body.
        ''' </summary>
        Function DncEof(ByVal DncEof1 As GalteVik.OpenControl.DncEof) As GalteVik.OpenControl.DncEofR
            Dim inValue As GalteVik.OpenControl.DncEofRequest = New GalteVik.OpenControl.DncEofRequest
            inValue.DncEof = DncEof1
            Dim retVal As GalteVik.OpenControl.DncEofResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).DncEof(inValue)
            Return retVal.DncEofR
        End Function
        
        ''' <summary>
        ''' Interface member for DncStop.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_DncStop(ByVal request As GalteVik.OpenControl.DncStopRequest) As GalteVik.OpenControl.DncStopResponse Implements GalteVik.OpenControl.OPENcontrolPortType.DncStop
            ' Needs a working client. If an earlier Dnc call faulted the channel, this call also
            ' fails until a new client is made.
            Return MyBase.Channel.DncStop(request)
        End Function
        
        ''' <summary>
        ''' Public entry for DncStop. It is independent of the other Dnc methods in this class; none
        ''' calls another.
        ''' </summary>
        Function DncStop(ByVal DncStop1 As GalteVik.OpenControl.DncStop) As GalteVik.OpenControl.DncStopR
            Dim inValue As GalteVik.OpenControl.DncStopRequest = New GalteVik.OpenControl.DncStopRequest
            inValue.DncStop = DncStop1
            Dim retVal As GalteVik.OpenControl.DncStopResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).DncStop(inValue)
            Return retVal.DncStopR
        End Function
        
        ''' <summary>
        ''' Interface-side member for GetAxesInfo3.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetAxesInfo3(ByVal request As GalteVik.OpenControl.GetAxesInfo3Request) As GalteVik.OpenControl.GetAxesInfo3Response Implements GalteVik.OpenControl.OPENcontrolPortType.GetAxesInfo3
            ' A large reply is limited by the client's MaxReceivedMessageSize, 65536 bytes unless
            ' raised.
            Return MyBase.Channel.GetAxesInfo3(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetAxesInfo3, returning a new GetAxesInfo3R per call.
        ''' </summary>
        Function GetAxesInfo3(ByVal GetAxesInfo31 As GalteVik.OpenControl.GetAxesInfo3) As GalteVik.OpenControl.GetAxesInfo3R
            Dim inValue As GalteVik.OpenControl.GetAxesInfo3Request = New GalteVik.OpenControl.GetAxesInfo3Request
            inValue.GetAxesInfo3 = GetAxesInfo31
            Dim retVal As GalteVik.OpenControl.GetAxesInfo3Response = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetAxesInfo3(inValue)
            Return retVal.GetAxesInfo3R
        End Function
        
        ''' <summary>
        ''' Interface member for GetCodeNumber.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetCodeNumber(ByVal request As GalteVik.OpenControl.GetCodeNumberRequest) As GalteVik.OpenControl.GetCodeNumberResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetCodeNumber
            ' Forwarded as is. Any exception propagates with its original type.
            Return MyBase.Channel.GetCodeNumber(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetCodeNumber. Its argument is not checked before sending.
        ''' </summary>
        Function GetCodeNumber(ByVal GetCodeNumber1 As GalteVik.OpenControl.GetCodeNumber) As GalteVik.OpenControl.GetCodeNumberR
            Dim inValue As GalteVik.OpenControl.GetCodeNumberRequest = New GalteVik.OpenControl.GetCodeNumberRequest
            inValue.GetCodeNumber = GetCodeNumber1
            Dim retVal As GalteVik.OpenControl.GetCodeNumberResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetCodeNumber(inValue)
            Return retVal.GetCodeNumberR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetOptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetOptions(ByVal request As GalteVik.OpenControl.GetOptionsRequest) As GalteVik.OpenControl.GetOptionsResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetOptions
            ' Each call queries the service again. This client keeps no copy of earlier answers.
            Return MyBase.Channel.GetOptions(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetOptions, returning the GetOptionsR body as deserialized.
        ''' </summary>
        Function GetOptions(ByVal GetOptions1 As GalteVik.OpenControl.GetOptions) As GalteVik.OpenControl.GetOptionsR
            Dim inValue As GalteVik.OpenControl.GetOptionsRequest = New GalteVik.OpenControl.GetOptionsRequest
            inValue.GetOptions = GetOptions1
            Dim retVal As GalteVik.OpenControl.GetOptionsResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetOptions(inValue)
            Return retVal.GetOptionsR
        End Function
        
        ''' <summary>
        ''' Interface member for GetDateTime.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetDateTime(ByVal request As GalteVik.OpenControl.GetDateTimeRequest) As GalteVik.OpenControl.GetDateTimeResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetDateTime
            ' The value comes back after a network delay, so it is already older than the round
            ' trip by the time the caller reads it.
            Return MyBase.Channel.GetDateTime(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetDateTime. No time zone or format conversion happens in this class.
        ''' </summary>
        Function GetDateTime(ByVal GetDateTime1 As GalteVik.OpenControl.GetDateTime) As GalteVik.OpenControl.GetDateTimeR
            Dim inValue As GalteVik.OpenControl.GetDateTimeRequest = New GalteVik.OpenControl.GetDateTimeRequest
            inValue.GetDateTime = GetDateTime1
            Dim retVal As GalteVik.OpenControl.GetDateTimeResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetDateTime(inValue)
            Return retVal.GetDateTimeR
        End Function
        
        ''' <summary>
        ''' Interface-side member for SetDateTime.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetDateTime(ByVal request As GalteVik.OpenControl.SetDateTimeRequest) As GalteVik.OpenControl.SetDateTimeResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetDateTime
            ' Whatever value the body holds is serialized as is. Any conversion or check happens
            ' on the service.
            Return MyBase.Channel.SetDateTime(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetDateTime, returning the SetDateTimeR body.
        ''' </summary>
        Function SetDateTime(ByVal SetDateTime1 As GalteVik.OpenControl.SetDateTime) As GalteVik.OpenControl.SetDateTimeR
            Dim inValue As GalteVik.OpenControl.SetDateTimeRequest = New GalteVik.OpenControl.SetDateTimeRequest
            inValue.SetDateTime = SetDateTime1
            Dim retVal As GalteVik.OpenControl.SetDateTimeResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetDateTime(inValue)
            Return retVal.SetDateTimeR
        End Function
        
        ''' <summary>
        ''' Interface member for GetSerialNumber.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetSerialNumber(ByVal request As GalteVik.OpenControl.GetSerialNumberRequest) As GalteVik.OpenControl.GetSerialNumberResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetSerialNumber
            ' Forwarded to the channel. The answer is not cached, so each call goes to the
            ' service.
            Return MyBase.Channel.GetSerialNumber(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetSerialNumber, wrapping its argument in a new request.
        ''' </summary>
        Function GetSerialNumber(ByVal GetSerialNumber1 As GalteVik.OpenControl.GetSerialNumber) As GalteVik.OpenControl.GetSerialNumberR
            Dim inValue As GalteVik.OpenControl.GetSerialNumberRequest = New GalteVik.OpenControl.GetSerialNumberRequest
            inValue.GetSerialNumber = GetSerialNumber1
            Dim retVal As GalteVik.OpenControl.GetSerialNumberResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetSerialNumber(inValue)
            Return retVal.GetSerialNumberR
        End Function
        
        ''' <summary>
        ''' Interface-side half of PutFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_PutFile(ByVal request As GalteVik.OpenControl.PutFileRequest) As GalteVik.OpenControl.PutFileResponse Implements GalteVik.OpenControl.OPENcontrolPortType.PutFile
            ' The whole request is written before the reply is awaited, so upload and service
            ' processing both count against the binding's timeout.
            Return MyBase.Channel.PutFile(request)
        End Function
        
        ''' <summary>
        ''' The file travels inside a single request message. The size limit that applies is the one
        ''' on the service's binding, not this client's MaxReceivedMessageSize. Sending a large body
        ''' also counts against SendTimeout.
        ''' </summary>
        Function PutFile(ByVal PutFile1 As GalteVik.OpenControl.PutFile) As GalteVik.OpenControl.PutFileR
            ' Built per call. A large body is held in memory in full while it is serialized.
            Dim inValue As GalteVik.OpenControl.PutFileRequest = New GalteVik.OpenControl.PutFileRequest
            inValue.PutFile = PutFile1
            Dim retVal As GalteVik.OpenControl.PutFileResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).PutFile(inValue)
            ' A reply that does not include PutFileR yields Nothing, even when the upload itself
            ' succeeded.
            Return retVal.PutFileR
        End Function
        
        ''' <summary>
        ''' Interface member for GetFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetFile(ByVal request As GalteVik.OpenControl.GetFileRequest) As GalteVik.OpenControl.GetFileResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetFile
            ' The reply is read into memory in full before this returns. There is no streaming
            ' path in this class.
            Return MyBase.Channel.GetFile(request)
        End Function
        
        ''' <summary>
        ''' The file comes back inside one reply message, so this client's MaxReceivedMessageSize
        ''' caps the file size. For example, a 102400-byte file plus its envelope exceeds the
        ''' default 65536 bytes and the call fails with a quota exception. Raise the limit in the
        ''' binding that is passed in or configured.
        ''' </summary>
        Function GetFile(ByVal GetFile1 As GalteVik.OpenControl.GetFile) As GalteVik.OpenControl.GetFileR
            ' The request itself is small. It is the reply that the received-size limit governs.
            Dim inValue As GalteVik.OpenControl.GetFileRequest = New GalteVik.OpenControl.GetFileRequest
            inValue.GetFile = GetFile1
            Dim retVal As GalteVik.OpenControl.GetFileResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetFile(inValue)
            ' The returned body holds the entire content at once, so a caller saving it to disk
            ' gets no progress before the call ends.
            Return retVal.GetFileR
        End Function
        
        ''' <summary>
        ''' Interface-side member for PutBinaryFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_PutBinaryFile(ByVal request As GalteVik.OpenControl.PutBinaryFileRequest) As GalteVik.OpenControl.PutBinaryFileResponse Implements GalteVik.OpenControl.OPENcontrolPortType.PutBinaryFile
            ' If the body carries a byte array and the binding encodes as text, it is written as
            ' base64, so 3 bytes become 4 characters. For example, 60000 bytes become 80000
            ' characters, more than a 65536-byte limit on the receiving side.
            Return MyBase.Channel.PutBinaryFile(request)
        End Function
        
        ''' <summary>
        ''' The upload limits noted at PutFile apply here as well: the service's received-size limit
        ''' and this client's SendTimeout.
        ''' </summary>
        Function PutBinaryFile(ByVal PutBinaryFile1 As GalteVik.OpenControl.PutBinaryFile) As GalteVik.OpenControl.PutBinaryFileR
            ' The content is not copied here, so the byte array must not be changed by another
            ' thread until the call returns.
            Dim inValue As GalteVik.OpenControl.PutBinaryFileRequest = New GalteVik.OpenControl.PutBinaryFileRequest
            inValue.PutBinaryFile = PutBinaryFile1
            Dim retVal As GalteVik.OpenControl.PutBinaryFileResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).PutBinaryFile(inValue)
            ' Returns the PutBinaryFileR body. Its contents describe the outcome the service
            ' reported.
            Return retVal.PutBinaryFileR
        End Function
        
        ''' <summary>
        ''' Interface member for GetBinaryFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetBinaryFile(ByVal request As GalteVik.OpenControl.GetBinaryFileRequest) As GalteVik.OpenControl.GetBinaryFileResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetBinaryFile
            ' Forwarded without change. A quota failure on the reply surfaces as a
            ' CommunicationException, not as a fault from the service.
            Return MyBase.Channel.GetBinaryFile(request)
        End Function
        
        ''' <summary>
        ''' The received-size limit noted at GetFile applies here too, and binary content usually
        ''' grows when encoded into the message, so the usable file size is smaller than the limit
        ''' itself.
        ''' </summary>
        Function GetBinaryFile(ByVal GetBinaryFile1 As GalteVik.OpenControl.GetBinaryFile) As GalteVik.OpenControl.GetBinaryFileR
            ' Built per call and released afterwards. Only the returned body keeps the downloaded
            ' data.
            Dim inValue As GalteVik.OpenControl.GetBinaryFileRequest = New GalteVik.OpenControl.GetBinaryFileRequest
            inValue.GetBinaryFile = GetBinaryFile1
            Dim retVal As GalteVik.OpenControl.GetBinaryFileResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetBinaryFile(inValue)
            ' A byte array in the reply is a new array per call, so the caller owns it and may
            ' modify it.
            Return retVal.GetBinaryFileR
        End Function
        
        ''' <summary>
        ''' Interface-side half of LogFSSetSecurityLevel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSSetSecurityLevel(ByVal request As GalteVik.OpenControl.LogFSSetSecurityLevelRequest) As GalteVik.OpenControl.LogFSSetSecurityLevelResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSSetSecurityLevel
            ' Forwarded as is. No local setting changes, so later calls in this class behave the
            ' same whatever level was sent.
            Return MyBase.Channel.LogFSSetSecurityLevel(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSSetSecurityLevel, returning only its reply body.
        ''' </summary>
        Function LogFSSetSecurityLevel(ByVal LogFSSetSecurityLevel1 As GalteVik.OpenControl.LogFSSetSecurityLevel) As GalteVik.OpenControl.LogFSSetSecurityLevelR
            Dim inValue As GalteVik.OpenControl.LogFSSetSecurityLevelRequest = New GalteVik.OpenControl.LogFSSetSecurityLevelRequest
            inValue.LogFSSetSecurityLevel = LogFSSetSecurityLevel1
            Dim retVal As GalteVik.OpenControl.LogFSSetSecurityLevelResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSSetSecurityLevel(inValue)
            Return retVal.LogFSSetSecurityLevelR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSGetSecurityLevel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSGetSecurityLevel(ByVal request As GalteVik.OpenControl.LogFSGetSecurityLevelRequest) As GalteVik.OpenControl.LogFSGetSecurityLevelResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSGetSecurityLevel
            ' The answer comes from the service each time and is not stored by this client.
            Return MyBase.Channel.LogFSGetSecurityLevel(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSGetSecurityLevel. It is independent of LogFSSetSecurityLevel in
        ''' this class.
        ''' </summary>
        Function LogFSGetSecurityLevel(ByVal LogFSGetSecurityLevel1 As GalteVik.OpenControl.LogFSGetSecurityLevel) As GalteVik.OpenControl.LogFSGetSecurityLevelR
            Dim inValue As GalteVik.OpenControl.LogFSGetSecurityLevelRequest = New GalteVik.OpenControl.LogFSGetSecurityLevelRequest
            inValue.LogFSGetSecurityLevel = LogFSGetSecurityLevel1
            Dim retVal As GalteVik.OpenControl.LogFSGetSecurityLevelResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSGetSecurityLevel(inValue)
            Return retVal.LogFSGetSecurityLevelR
        End Function
        
        ''' <summary>
        ''' Interface-side member for LogFSLongFileNames.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSLongFileNames(ByVal request As GalteVik.OpenControl.LogFSLongFileNamesRequest) As GalteVik.OpenControl.LogFSLongFileNamesResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSLongFileNames
            ' Passed through without change. The service alone decides what this request does.
            Return MyBase.Channel.LogFSLongFileNames(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSLongFileNames, wrapping and unwrapping around one channel call.
        ''' </summary>
        Function LogFSLongFileNames(ByVal LogFSLongFileNames1 As GalteVik.OpenControl.LogFSLongFileNames) As GalteVik.OpenControl.LogFSLongFileNamesR
            Dim inValue As GalteVik.OpenControl.LogFSLongFileNamesRequest = New GalteVik.OpenControl.LogFSLongFileNamesRequest
            inValue.LogFSLongFileNames = LogFSLongFileNames1
            Dim retVal As GalteVik.OpenControl.LogFSLongFileNamesResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSLongFileNames(inValue)
            Return retVal.LogFSLongFileNamesR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSGetNumDrive.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSGetNumDrive(ByVal request As GalteVik.OpenControl.LogFSGetNumDriveRequest) As GalteVik.OpenControl.LogFSGetNumDriveResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSGetNumDrive
            ' A count returned here can be out of date by the time a later call uses it, since
            ' this class does not hold the two calls together.
            Return MyBase.Channel.LogFSGetNumDrive(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSGetNumDrive, returning the LogFSGetNumDriveR body.
        ''' </summary>
        Function LogFSGetNumDrive(ByVal LogFSGetNumDrive1 As GalteVik.OpenControl.LogFSGetNumDrive) As GalteVik.OpenControl.LogFSGetNumDriveR
            Dim inValue As GalteVik.OpenControl.LogFSGetNumDriveRequest = New GalteVik.OpenControl.LogFSGetNumDriveRequest
            inValue.LogFSGetNumDrive = LogFSGetNumDrive1
            Dim retVal As GalteVik.OpenControl.LogFSGetNumDriveResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSGetNumDrive(inValue)
            Return retVal.LogFSGetNumDriveR
        End Function
        
        ''' <summary>
        ''' Interface-side half of LogFSGetDriveList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSGetDriveList(ByVal request As GalteVik.OpenControl.LogFSGetDriveListRequest) As GalteVik.OpenControl.LogFSGetDriveListResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSGetDriveList
            ' A long list in the reply counts against the client's received-message size limit.
            Return MyBase.Channel.LogFSGetDriveList(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSGetDriveList. Every call requests the list afresh.
        ''' </summary>
        Function LogFSGetDriveList(ByVal LogFSGetDriveList1 As GalteVik.OpenControl.LogFSGetDriveList) As GalteVik.OpenControl.LogFSGetDriveListR
            Dim inValue As GalteVik.OpenControl.LogFSGetDriveListRequest = New GalteVik.OpenControl.LogFSGetDriveListRequest
            inValue.LogFSGetDriveList = LogFSGetDriveList1
            Dim retVal As GalteVik.OpenControl.LogFSGetDriveListResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSGetDriveList(inValue)
            Return retVal.LogFSGetDriveListR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSGetHiddenDriveList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSGetHiddenDriveList(ByVal request As GalteVik.OpenControl.LogFSGetHiddenDriveListRequest) As GalteVik.OpenControl.LogFSGetHiddenDriveListResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSGetHiddenDriveList
            ' Forwarded to the channel. It is separate from LogFSGetDriveList in this class, and
            ' neither calls the other.
            Return MyBase.Channel.LogFSGetHiddenDriveList(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSGetHiddenDriveList, returning its reply body.
        ''' </summary>
        Function LogFSGetHiddenDriveList(ByVal LogFSGetHiddenDriveList1 As GalteVik.OpenControl.LogFSGetHiddenDriveList) As GalteVik.OpenControl.LogFSGetHiddenDriveListR
            Dim inValue As GalteVik.OpenControl.LogFSGetHiddenDriveListRequest = New GalteVik.OpenControl.LogFSGetHiddenDriveListRequest
            inValue.LogFSGetHiddenDriveList = LogFSGetHiddenDriveList1
            Dim retVal As GalteVik.OpenControl.LogFSGetHiddenDriveListResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSGetHiddenDriveList(inValue)
            Return retVal.LogFSGetHiddenDriveListR
        End Function
        
        ''' <summary>
        ''' Interface-side member for LogFSGetDrivePath.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSGetDrivePath(ByVal request As GalteVik.OpenControl.LogFSGetDrivePathRequest) As GalteVik.OpenControl.LogFSGetDrivePathResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSGetDrivePath
            ' Any text in the reply is returned as deserialized, without path normalization in
            ' this class.
            Return MyBase.Channel.LogFSGetDrivePath(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSGetDrivePath. The argument is sent without checks.
        ''' </summary>
        Function LogFSGetDrivePath(ByVal LogFSGetDrivePath1 As GalteVik.OpenControl.LogFSGetDrivePath) As GalteVik.OpenControl.LogFSGetDrivePathR
            Dim inValue As GalteVik.OpenControl.LogFSGetDrivePathRequest = New GalteVik.OpenControl.LogFSGetDrivePathRequest
            inValue.LogFSGetDrivePath = LogFSGetDrivePath1
            Dim retVal As GalteVik.OpenControl.LogFSGetDrivePathResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSGetDrivePath(inValue)
            Return retVal.LogFSGetDrivePathR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSAddDrive.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSAddDrive(ByVal request As GalteVik.OpenControl.LogFSAddDriveRequest) As GalteVik.OpenControl.LogFSAddDriveResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSAddDrive
            ' A timeout leaves it unknown whether the service acted on the request, and a repeated
            ' call sends the same request again.
            Return MyBase.Channel.LogFSAddDrive(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSAddDrive, returning the LogFSAddDriveR body.
        ''' </summary>
        Function LogFSAddDrive(ByVal LogFSAddDrive1 As GalteVik.OpenControl.LogFSAddDrive) As GalteVik.OpenControl.LogFSAddDriveR
            Dim inValue As GalteVik.OpenControl.LogFSAddDriveRequest = New GalteVik.OpenControl.LogFSAddDriveRequest
            inValue.LogFSAddDrive = LogFSAddDrive1
            Dim retVal As GalteVik.OpenControl.LogFSAddDriveResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSAddDrive(inValue)
            Return retVal.LogFSAddDriveR
        End Function
        
        ''' <summary>
        ''' Interface-side half of LogFSRemoveDrive.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSRemoveDrive(ByVal request As GalteVik.OpenControl.LogFSRemoveDriveRequest) As GalteVik.OpenControl.LogFSRemoveDriveResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSRemoveDrive
            ' Forwarded as is. Nothing here confirms the outcome beyond returning the reply.
            Return MyBase.Channel.LogFSRemoveDrive(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSRemoveDrive. Its argument is not validated before sending.
        ''' </summary>
        Function LogFSRemoveDrive(ByVal LogFSRemoveDrive1 As GalteVik.OpenControl.LogFSRemoveDrive) As GalteVik.OpenControl.LogFSRemoveDriveR
            Dim inValue As GalteVik.OpenControl.LogFSRemoveDriveRequest = New GalteVik.OpenControl.LogFSRemoveDriveRequest
            inValue.LogFSRemoveDrive = LogFSRemoveDrive1
            Dim retVal As GalteVik.OpenControl.LogFSRemoveDriveResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSRemoveDrive(inValue)
            Return retVal.LogFSRemoveDriveR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSReloadDriveList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSReloadDriveList(ByVal request As GalteVik.OpenControl.LogFSReloadDriveListRequest) As GalteVik.OpenControl.LogFSReloadDriveListResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSReloadDriveList
            ' Any drive list a caller obtained earlier through this client is not refreshed by
            ' this call; only a new request returns current data.
            Return MyBase.Channel.LogFSReloadDriveList(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSReloadDriveList, forwarding its body in a new wrapper.
        ''' </summary>
        Function LogFSReloadDriveList(ByVal LogFSReloadDriveList1 As GalteVik.OpenControl.LogFSReloadDriveList) As GalteVik.OpenControl.LogFSReloadDriveListR
            Dim inValue As GalteVik.OpenControl.LogFSReloadDriveListRequest = New GalteVik.OpenControl.LogFSReloadDriveListRequest
            inValue.LogFSReloadDriveList = LogFSReloadDriveList1
            Dim retVal As GalteVik.OpenControl.LogFSReloadDriveListResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSReloadDriveList(inValue)
            Return retVal.LogFSReloadDriveListR
        End Function
        
        ''' <summary>
        ''' Interface-side member for LogFSCreateDir.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSCreateDir(ByVal request As GalteVik.OpenControl.LogFSCreateDirRequest) As GalteVik.OpenControl.LogFSCreateDirResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSCreateDir
            ' Forwarded without change. A failed call may still have been carried out by the
            ' service.
            Return MyBase.Channel.LogFSCreateDir(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSCreateDir, returning only the reply body.
        ''' </summary>
        Function LogFSCreateDir(ByVal LogFSCreateDir1 As GalteVik.OpenControl.LogFSCreateDir) As GalteVik.OpenControl.LogFSCreateDirR
            Dim inValue As GalteVik.OpenControl.LogFSCreateDirRequest = New GalteVik.OpenControl.LogFSCreateDirRequest
            inValue.LogFSCreateDir = LogFSCreateDir1
            Dim retVal As GalteVik.OpenControl.LogFSCreateDirResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSCreateDir(inValue)
            Return retVal.LogFSCreateDirR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSCreateFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSCreateFile(ByVal request As GalteVik.OpenControl.LogFSCreateFileRequest) As GalteVik.OpenControl.LogFSCreateFileResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSCreateFile
            ' Sent on the shared channel, so it fails if any earlier operation left the client
            ' Faulted.
            Return MyBase.Channel.LogFSCreateFile(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSCreateFile. Nothing is created or checked locally.
        ''' </summary>
        Function LogFSCreateFile(ByVal LogFSCreateFile1 As GalteVik.OpenControl.LogFSCreateFile) As GalteVik.OpenControl.LogFSCreateFileR
            Dim inValue As GalteVik.OpenControl.LogFSCreateFileRequest = New GalteVik.OpenControl.LogFSCreateFileRequest
            inValue.LogFSCreateFile = LogFSCreateFile1
            Dim retVal As GalteVik.OpenControl.LogFSCreateFileResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSCreateFile(inValue)
            Return retVal.LogFSCreateFileR
        End Function
        
        ''' <summary>
        ''' Interface-side half of LogFSGetFileSize.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSGetFileSize(ByVal request As GalteVik.OpenControl.LogFSGetFileSizeRequest) As GalteVik.OpenControl.LogFSGetFileSizeResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSGetFileSize
            ' The reply is a snapshot. A size read here may differ by the time a later call on
            ' this client uses it.
            Return MyBase.Channel.LogFSGetFileSize(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSGetFileSize, returning the LogFSGetFileSizeR body.
        ''' </summary>
        Function LogFSGetFileSize(ByVal LogFSGetFileSize1 As GalteVik.OpenControl.LogFSGetFileSize) As GalteVik.OpenControl.LogFSGetFileSizeR
            Dim inValue As GalteVik.OpenControl.LogFSGetFileSizeRequest = New GalteVik.OpenControl.LogFSGetFileSizeRequest
            inValue.LogFSGetFileSize = LogFSGetFileSize1
            Dim retVal As GalteVik.OpenControl.LogFSGetFileSizeResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSGetFileSize(inValue)
            Return retVal.LogFSGetFileSizeR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSGetFileAttrib.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSGetFileAttrib(ByVal request As GalteVik.OpenControl.LogFSGetFileAttribRequest) As GalteVik.OpenControl.LogFSGetFileAttribResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSGetFileAttrib
            ' Forwarded without change. This class keeps no local copy of attributes.
            Return MyBase.Channel.LogFSGetFileAttrib(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSGetFileAttrib, returning a new body per call.
        ''' </summary>
        Function LogFSGetFileAttrib(ByVal LogFSGetFileAttrib1 As GalteVik.OpenControl.LogFSGetFileAttrib) As GalteVik.OpenControl.LogFSGetFileAttribR
            Dim inValue As GalteVik.OpenControl.LogFSGetFileAttribRequest = New GalteVik.OpenControl.LogFSGetFileAttribRequest
            inValue.LogFSGetFileAttrib = LogFSGetFileAttrib1
            Dim retVal As GalteVik.OpenControl.LogFSGetFileAttribResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSGetFileAttrib(inValue)
            Return retVal.LogFSGetFileAttribR
        End Function
        
        ''' <summary>
        ''' Interface-side member for LogFSSetFileAttrib.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSSetFileAttrib(ByVal request As GalteVik.OpenControl.LogFSSetFileAttribRequest) As GalteVik.OpenControl.LogFSSetFileAttribResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSSetFileAttrib
            ' Passed through as is. Rejected values come back as a fault or inside the reply body.
            Return MyBase.Channel.LogFSSetFileAttrib(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSSetFileAttrib. It is independent of LogFSChangeFileAttrib in this
        ''' class; neither calls the other.
        ''' </summary>
        Function LogFSSetFileAttrib(ByVal LogFSSetFileAttrib1 As GalteVik.OpenControl.LogFSSetFileAttrib) As GalteVik.OpenControl.LogFSSetFileAttribR
            Dim inValue As GalteVik.OpenControl.LogFSSetFileAttribRequest = New GalteVik.OpenControl.LogFSSetFileAttribRequest
            inValue.LogFSSetFileAttrib = LogFSSetFileAttrib1
            Dim retVal As GalteVik.OpenControl.LogFSSetFileAttribResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSSetFileAttrib(inValue)
            Return retVal.LogFSSetFileAttribR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSChangeFileAttrib.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSChangeFileAttrib(ByVal request As GalteVik.OpenControl.LogFSChangeFileAttribRequest) As GalteVik.OpenControl.LogFSChangeFileAttribResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSChangeFileAttrib
            ' Forwarded to the channel with no local preparation.
            Return MyBase.Channel.LogFSChangeFileAttrib(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSChangeFileAttrib, returning only its reply body.
        ''' </summary>
        Function LogFSChangeFileAttrib(ByVal LogFSChangeFileAttrib1 As GalteVik.OpenControl.LogFSChangeFileAttrib) As GalteVik.OpenControl.LogFSChangeFileAttribR
            Dim inValue As GalteVik.OpenControl.LogFSChangeFileAttribRequest = New GalteVik.OpenControl.LogFSChangeFileAttribRequest
            inValue.LogFSChangeFileAttrib = LogFSChangeFileAttrib1
            Dim retVal As GalteVik.OpenControl.LogFSChangeFileAttribResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSChangeFileAttrib(inValue)
            Return retVal.LogFSChangeFileAttribR
        End Function
        
        ''' <summary>
        ''' Interface-side half of LogFSFindFirst.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSFindFirst(ByVal request As GalteVik.OpenControl.LogFSFindFirstRequest) As GalteVik.OpenControl.LogFSFindFirstResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSFindFirst
            ' This class stores nothing from the reply. Any value a later LogFSFindNext or
            ' LogFSFindClose needs must be copied by the caller from the body returned here.
            Return MyBase.Channel.LogFSFindFirst(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSFindFirst. If it fails, nothing is opened or closed on the client
        ''' side.
        ''' </summary>
        Function LogFSFindFirst(ByVal LogFSFindFirst1 As GalteVik.OpenControl.LogFSFindFirst) As GalteVik.OpenControl.LogFSFindFirstR
            Dim inValue As GalteVik.OpenControl.LogFSFindFirstRequest = New GalteVik.OpenControl.LogFSFindFirstRequest
            inValue.LogFSFindFirst = LogFSFindFirst1
            Dim retVal As GalteVik.OpenControl.LogFSFindFirstResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSFindFirst(inValue)
            Return retVal.LogFSFindFirstR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSFindNext.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSFindNext(ByVal request As GalteVik.OpenControl.LogFSFindNextRequest) As GalteVik.OpenControl.LogFSFindNextResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSFindNext
            ' Each call is a separate exchange. Continuity with LogFSFindFirst depends only on
            ' what the caller passes in the body.
            Return MyBase.Channel.LogFSFindNext(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSFindNext, returning the LogFSFindNextR body or Nothing.
        ''' </summary>
        Function LogFSFindNext(ByVal LogFSFindNext1 As GalteVik.OpenControl.LogFSFindNext) As GalteVik.OpenControl.LogFSFindNextR
            Dim inValue As GalteVik.OpenControl.LogFSFindNextRequest = New GalteVik.OpenControl.LogFSFindNextRequest
            inValue.LogFSFindNext = LogFSFindNext1
            Dim retVal As GalteVik.OpenControl.LogFSFindNextResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSFindNext(inValue)
            Return retVal.LogFSFindNextR
        End Function
        
        ''' <summary>
        ''' Interface-side member for LogFSFindClose.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSFindClose(ByVal request As GalteVik.OpenControl.LogFSFindCloseRequest) As GalteVik.OpenControl.LogFSFindCloseResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSFindClose
            ' Needs a usable client. If an earlier call faulted it, this call cannot be sent on
            ' the same instance.
            Return MyBase.Channel.LogFSFindClose(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSFindClose. No local cleanup happens here; only the request is
        ''' sent.
        ''' </summary>
        Function LogFSFindClose(ByVal LogFSFindClose1 As GalteVik.OpenControl.LogFSFindClose) As GalteVik.OpenControl.LogFSFindCloseR
            Dim inValue As GalteVik.OpenControl.LogFSFindCloseRequest = New GalteVik.OpenControl.LogFSFindCloseRequest
            inValue.LogFSFindClose = LogFSFindClose1
            Dim retVal As GalteVik.OpenControl.LogFSFindCloseResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSFindClose(inValue)
            Return retVal.LogFSFindCloseR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSRemoveFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSRemoveFile(ByVal request As GalteVik.OpenControl.LogFSRemoveFileRequest) As GalteVik.OpenControl.LogFSRemoveFileResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSRemoveFile
            ' Forwarded without change. A timeout leaves the outcome unknown to the caller.
            Return MyBase.Channel.LogFSRemoveFile(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSRemoveFile, returning only its reply body.
        ''' </summary>
        Function LogFSRemoveFile(ByVal LogFSRemoveFile1 As GalteVik.OpenControl.LogFSRemoveFile) As GalteVik.OpenControl.LogFSRemoveFileR
            Dim inValue As GalteVik.OpenControl.LogFSRemoveFileRequest = New GalteVik.OpenControl.LogFSRemoveFileRequest
            inValue.LogFSRemoveFile = LogFSRemoveFile1
            Dim retVal As GalteVik.OpenControl.LogFSRemoveFileResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSRemoveFile(inValue)
            Return retVal.LogFSRemoveFileR
        End Function
        
        ''' <summary>
        ''' Interface-side half of LogFSRemoveDir.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSRemoveDir(ByVal request As GalteVik.OpenControl.LogFSRemoveDirRequest) As GalteVik.OpenControl.LogFSRemoveDirResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSRemoveDir
            ' Passed to the channel as is. Any failure propagates with its original exception
            ' type.
            Return MyBase.Channel.LogFSRemoveDir(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSRemoveDir. The argument is not checked before sending.
        ''' </summary>
        Function LogFSRemoveDir(ByVal LogFSRemoveDir1 As GalteVik.OpenControl.LogFSRemoveDir) As GalteVik.OpenControl.LogFSRemoveDirR
            Dim inValue As GalteVik.OpenControl.LogFSRemoveDirRequest = New GalteVik.OpenControl.LogFSRemoveDirRequest
            inValue.LogFSRemoveDir = LogFSRemoveDir1
            Dim retVal As GalteVik.OpenControl.LogFSRemoveDirResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSRemoveDir(inValue)
            Return retVal.LogFSRemoveDirR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSRename.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSRename(ByVal request As GalteVik.OpenControl.LogFSRenameRequest) As GalteVik.OpenControl.LogFSRenameResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSRename
            ' Forwarded without change. Repeating it after a timeout sends a second, independent
            ' request.
            Return MyBase.Channel.LogFSRename(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSRename, returning the LogFSRenameR body.
        ''' </summary>
        Function LogFSRename(ByVal LogFSRename1 As GalteVik.OpenControl.LogFSRename) As GalteVik.OpenControl.LogFSRenameR
            Dim inValue As GalteVik.OpenControl.LogFSRenameRequest = New GalteVik.OpenControl.LogFSRenameRequest
            inValue.LogFSRename = LogFSRename1
            Dim retVal As GalteVik.OpenControl.LogFSRenameResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSRename(inValue)
            Return retVal.LogFSRenameR
        End Function
        
        ''' <summary>
        ''' Interface-side member for LogFSCopyFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSCopyFile(ByVal request As GalteVik.OpenControl.LogFSCopyFileRequest) As GalteVik.OpenControl.LogFSCopyFileResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSCopyFile
            ' Waits for the reply, so service-side work of any length counts against SendTimeout.
            Return MyBase.Channel.LogFSCopyFile(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSCopyFile. Nothing is copied locally; only the request travels.
        ''' </summary>
        Function LogFSCopyFile(ByVal LogFSCopyFile1 As GalteVik.OpenControl.LogFSCopyFile) As GalteVik.OpenControl.LogFSCopyFileR
            Dim inValue As GalteVik.OpenControl.LogFSCopyFileRequest = New GalteVik.OpenControl.LogFSCopyFileRequest
            inValue.LogFSCopyFile = LogFSCopyFile1
            Dim retVal As GalteVik.OpenControl.LogFSCopyFileResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSCopyFile(inValue)
            Return retVal.LogFSCopyFileR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSGetInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSGetInfo(ByVal request As GalteVik.OpenControl.LogFSGetInfoRequest) As GalteVik.OpenControl.LogFSGetInfoResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSGetInfo
            ' Forwarded as is. The reply is read in full before returning.
            Return MyBase.Channel.LogFSGetInfo(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSGetInfo, returning a new body object each call.
        ''' </summary>
        Function LogFSGetInfo(ByVal LogFSGetInfo1 As GalteVik.OpenControl.LogFSGetInfo) As GalteVik.OpenControl.LogFSGetInfoR
            Dim inValue As GalteVik.OpenControl.LogFSGetInfoRequest = New GalteVik.OpenControl.LogFSGetInfoRequest
            inValue.LogFSGetInfo = LogFSGetInfo1
            Dim retVal As GalteVik.OpenControl.LogFSGetInfoResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSGetInfo(inValue)
            Return retVal.LogFSGetInfoR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetAvailableCustomEvents.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetAvailableCustomEvents(ByVal request As GalteVik.OpenControl.GetAvailableCustomEventsRequest) As GalteVik.OpenControl.GetAvailableCustomEventsResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetAvailableCustomEvents
            ' A long reply is subject to the client's received-message size and string quotas.
            Return MyBase.Channel.GetAvailableCustomEvents(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetAvailableCustomEvents. Nothing is subscribed or registered by this
        ''' class; the call only returns the reply body.
        ''' </summary>
        Function GetAvailableCustomEvents(ByVal GetAvailableCustomEvents1 As GalteVik.OpenControl.GetAvailableCustomEvents) As GalteVik.OpenControl.GetAvailableCustomEventsR
            Dim inValue As GalteVik.OpenControl.GetAvailableCustomEventsRequest = New GalteVik.OpenControl.GetAvailableCustomEventsRequest
            inValue.GetAvailableCustomEvents = GetAvailableCustomEvents1
            Dim retVal As GalteVik.OpenControl.GetAvailableCustomEventsResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetAvailableCustomEvents(inValue)
            Return retVal.GetAvailableCustomEventsR
        End Function
        
        ''' <summary>
        ''' Interface member for GetSysTick.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetSysTick(ByVal request As GalteVik.OpenControl.GetSysTickRequest) As GalteVik.OpenControl.GetSysTickResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetSysTick
            ' The value returned is already older than the round trip when read, which matters if
            ' it is compared with timings taken on the client.
            Return MyBase.Channel.GetSysTick(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetSysTick, returning the GetSysTickR body.
        ''' </summary>
        Function GetSysTick(ByVal GetSysTick1 As GalteVik.OpenControl.GetSysTick) As GalteVik.OpenControl.GetSysTickR
            Dim inValue As GalteVik.OpenControl.GetSysTickRequest = New GalteVik.OpenControl.GetSysTickRequest
            inValue.GetSysTick = GetSysTick1
            Dim retVal As GalteVik.OpenControl.GetSysTickResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetSysTick(inValue)
            Return retVal.GetSysTickR
        End Function
        
        ''' <summary>
        ''' Interface-side member for GetProcessConfNum.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetProcessConfNum(ByVal request As GalteVik.OpenControl.GetProcessConfNumRequest) As GalteVik.OpenControl.GetProcessConfNumResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetProcessConfNum
            ' Forwarded without change. Not cached, so every call reaches the service.
            Return MyBase.Channel.GetProcessConfNum(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetProcessConfNum, wrapping its argument in a new request.
        ''' </summary>
        Function GetProcessConfNum(ByVal GetProcessConfNum1 As GalteVik.OpenControl.GetProcessConfNum) As GalteVik.OpenControl.GetProcessConfNumR
            Dim inValue As GalteVik.OpenControl.GetProcessConfNumRequest = New GalteVik.OpenControl.GetProcessConfNumRequest
            inValue.GetProcessConfNum = GetProcessConfNum1
            Dim retVal As GalteVik.OpenControl.GetProcessConfNumResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetProcessConfNum(inValue)
            Return retVal.GetProcessConfNumR
        End Function
        
        ''' <summary>
        ''' Interface member for MonOpenChannel. Its name has no connection to the ClientBase
        ''' channel; it is one more contract operation sent over that channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_MonOpenChannel(ByVal request As GalteVik.OpenControl.MonOpenChannelRequest) As GalteVik.OpenControl.MonOpenChannelResponse Implements GalteVik.OpenControl.OPENcontrolPortType.MonOpenChannel
            ' Calling this neither opens nor changes this client's own connection. It is an
            ' ordinary request-reply call.
            Return MyBase.Channel.MonOpenChannel(request)
        End Function
        
        ''' <summary>
        ''' Public entry for MonOpenChannel. Any value in the reply needed by later Mon calls must
        ''' be kept by the caller, since this class stores none.
        ''' </summary>
        Function MonOpenChannel(ByVal MonOpenChannel1 As GalteVik.OpenControl.MonOpenChannel) As GalteVik.OpenControl.MonOpenChannelR
            Dim inValue As GalteVik.OpenControl.MonOpenChannelRequest = New GalteVik.OpenControl.MonOpenChannelRequest
            inValue.MonOpenChannel = MonOpenChannel1
            Dim retVal As GalteVik.OpenControl.MonOpenChannelResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).MonOpenChannel(inValue)
            Return retVal.MonOpenChannelR
        End Function
        
        ''' <summary>
        ''' Interface-side half of MonCloseChannel. It does not close or abort this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_MonCloseChannel(ByVal request As GalteVik.OpenControl.MonCloseChannelRequest) As GalteVik.OpenControl.MonCloseChannelResponse Implements GalteVik.OpenControl.OPENcontrolPortType.MonCloseChannel
            ' Forwarded as is. After this returns, the client remains open and usable for other
            ' operations.
            Return MyBase.Channel.MonCloseChannel(request)
        End Function
        
        ''' <summary>
        ''' Public entry for MonCloseChannel, returning only the reply body.
        ''' </summary>
        Function MonCloseChannel(ByVal MonCloseChannel1 As GalteVik.OpenControl.MonCloseChannel) As GalteVik.OpenControl.MonCloseChannelR
            Dim inValue As GalteVik.OpenControl.MonCloseChannelRequest = New GalteVik.OpenControl.MonCloseChannelRequest
            inValue.MonCloseChannel = MonCloseChannel1
            Dim retVal As GalteVik.OpenControl.MonCloseChannelResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).MonCloseChannel(inValue)
            Return retVal.MonCloseChannelR
        End Function
        
        ''' <summary>
        ''' Interface member for MonAddVariable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_MonAddVariable(ByVal request As GalteVik.OpenControl.MonAddVariableRequest) As GalteVik.OpenControl.MonAddVariableResponse Implements GalteVik.OpenControl.OPENcontrolPortType.MonAddVariable
            ' Each call is a separate request. Adding several variables needs one call each, with
            ' nothing batched here.
            Return MyBase.Channel.MonAddVariable(request)
        End Function
        
        ''' <summary>
        ''' Public entry for MonAddVariable. A repeated call after a timeout may add twice.
        ''' </summary>
        Function MonAddVariable(ByVal MonAddVariable1 As GalteVik.OpenControl.MonAddVariable) As GalteVik.OpenControl.MonAddVariableR
            Dim inValue As GalteVik.OpenControl.MonAddVariableRequest = New GalteVik.OpenControl.MonAddVariableRequest
            inValue.MonAddVariable = MonAddVariable1
            Dim retVal As GalteVik.OpenControl.MonAddVariableResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).MonAddVariable(inValue)
            Return retVal.MonAddVariableR
        End Function
        
        ''' <summary>
        ''' Interface-side member for MonDeleteVariable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_MonDeleteVariable(ByVal request As GalteVik.OpenControl.MonDeleteVariableRequest) As GalteVik.OpenControl.MonDeleteVariableResponse Implements GalteVik.OpenControl.OPENcontrolPortType.MonDeleteVariable
            ' Forwarded without change. The client keeps no list of what was added, so nothing
            ' here checks that the variable exists.
            Return MyBase.Channel.MonDeleteVariable(request)
        End Function
        
        ''' <summary>
        ''' Public entry for MonDeleteVariable, returning the MonDeleteVariableR body.
        ''' </summary>
        Function MonDeleteVariable(ByVal MonDeleteVariable1 As GalteVik.OpenControl.MonDeleteVariable) As GalteVik.OpenControl.MonDeleteVariableR
            Dim inValue As GalteVik.OpenControl.MonDeleteVariableRequest = New GalteVik.OpenControl.MonDeleteVariableRequest
            inValue.MonDeleteVariable = MonDeleteVariable1
            Dim retVal As GalteVik.OpenControl.MonDeleteVariableResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).MonDeleteVariable(inValue)
            Return retVal.MonDeleteVariableR
        End Function
        
        ''' <summary>
        ''' Interface member for MonStartSampling.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_MonStartSampling(ByVal request As GalteVik.OpenControl.MonStartSamplingRequest) As GalteVik.OpenControl.MonStartSamplingResponse Implements GalteVik.OpenControl.OPENcontrolPortType.MonStartSampling
            ' Returns when the reply arrives. Nothing in this class collects samples in the
            ' background afterwards.
            Return MyBase.Channel.MonStartSampling(request)
        End Function
        
        ''' <summary>
        ''' Public entry for MonStartSampling. No state marks sampling as started on the client
        ''' side.
        ''' </summary>
        Function MonStartSampling(ByVal MonStartSampling1 As GalteVik.OpenControl.MonStartSampling) As GalteVik.OpenControl.MonStartSamplingR
            Dim inValue As GalteVik.OpenControl.MonStartSamplingRequest = New GalteVik.OpenControl.MonStartSamplingRequest
            inValue.MonStartSampling = MonStartSampling1
            Dim retVal As GalteVik.OpenControl.MonStartSamplingResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).MonStartSampling(inValue)
            Return retVal.MonStartSamplingR
        End Function
        
        ''' <summary>
        ''' Interface-side half of MonStopSampling.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_MonStopSampling(ByVal request As GalteVik.OpenControl.MonStopSamplingRequest) As GalteVik.OpenControl.MonStopSamplingResponse Implements GalteVik.OpenControl.OPENcontrolPortType.MonStopSampling
            ' Forwarded as is. If the client has faulted since MonStartSampling, this call cannot
            ' be sent on the same instance.
            Return MyBase.Channel.MonStopSampling(request)
        End Function
        
        ''' <summary>
        ''' Public entry for MonStopSampling, returning its reply body.
        ''' </summary>
        Function MonStopSampling(ByVal MonStopSampling1 As GalteVik.OpenControl.MonStopSampling) As GalteVik.OpenControl.MonStopSamplingR
            Dim inValue As GalteVik.OpenControl.MonStopSamplingRequest = New GalteVik.OpenControl.MonStopSamplingRequest
            inValue.MonStopSampling = MonStopSampling1
            Dim retVal As GalteVik.OpenControl.MonStopSamplingResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).MonStopSampling(inValue)
            Return retVal.MonStopSamplingR
        End Function
        
        ''' <summary>
        ''' Interface member for MonGetVariable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_MonGetVariable(ByVal request As GalteVik.OpenControl.MonGetVariableRequest) As GalteVik.OpenControl.MonGetVariableResponse Implements GalteVik.OpenControl.OPENcontrolPortType.MonGetVariable
            ' Each read is a full round trip, so reading many values costs one exchange per call.
            Return MyBase.Channel.MonGetVariable(request)
        End Function
        
        ''' <summary>
        ''' Public entry for MonGetVariable, returning a new MonGetVariableR each call.
        ''' </summary>
        Function MonGetVariable(ByVal MonGetVariable1 As GalteVik.OpenControl.MonGetVariable) As GalteVik.OpenControl.MonGetVariableR
            Dim inValue As GalteVik.OpenControl.MonGetVariableRequest = New GalteVik.OpenControl.MonGetVariableRequest
            inValue.MonGetVariable = MonGetVariable1
            Dim retVal As GalteVik.OpenControl.MonGetVariableResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).MonGetVariable(inValue)
            Return retVal.MonGetVariableR
        End Function
        
        ''' <summary>
        ''' Interface-side member for CheckHistory.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_CheckHistory(ByVal request As GalteVik.OpenControl.CheckHistoryRequest) As GalteVik.OpenControl.CheckHistoryResponse Implements GalteVik.OpenControl.OPENcontrolPortType.CheckHistory
            ' Forwarded without change. The reply is returned as is for the caller to interpret.
            Return MyBase.Channel.CheckHistory(request)
        End Function
        
        ''' <summary>
        ''' Public entry for CheckHistory, wrapping and unwrapping around one channel call.
        ''' </summary>
        Function CheckHistory(ByVal CheckHistory1 As GalteVik.OpenControl.CheckHistory) As GalteVik.OpenControl.CheckHistoryR
            Dim inValue As GalteVik.OpenControl.CheckHistoryRequest = New GalteVik.OpenControl.CheckHistoryRequest
            inValue.CheckHistory = CheckHistory1
            Dim retVal As GalteVik.OpenControl.CheckHistoryResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).CheckHistory(inValue)
            Return retVal.CheckHistoryR
        End Function
        
        ''' <summary>
        ''' Interface member for ReadHistoryEmergMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadHistoryEmergMsg(ByVal request As GalteVik.OpenControl.ReadHistoryEmergMsgRequest) As GalteVik.OpenControl.ReadHistoryEmergMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadHistoryEmergMsg
            ' Blocks until the whole reply is received, so a long list adds to both wait time and
            ' memory use.
            Return MyBase.Channel.ReadHistoryEmergMsg(request)
        End Function
        
        ''' <summary>
        ''' A long history list arrives as one reply and is subject to the same received-size limit
        ''' noted at GetFile.
        ''' </summary>
        Function ReadHistoryEmergMsg(ByVal ReadHistoryEmergMsg1 As GalteVik.OpenControl.ReadHistoryEmergMsg) As GalteVik.OpenControl.ReadHistoryEmergMsgR
            ' Built per call. Reading the history in several steps sends a full request for each
            ' step.
            Dim inValue As GalteVik.OpenControl.ReadHistoryEmergMsgRequest = New GalteVik.OpenControl.ReadHistoryEmergMsgRequest
            inValue.ReadHistoryEmergMsg = ReadHistoryEmergMsg1
            Dim retVal As GalteVik.OpenControl.ReadHistoryEmergMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadHistoryEmergMsg(inValue)
            ' A rejected oversize reply throws before this line, so the caller never receives part
            ' of the list.
            Return retVal.ReadHistoryEmergMsgR
        End Function
        
        ''' <summary>
        ''' Interface-side half of ReadHistoryErrorMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadHistoryErrorMsg(ByVal request As GalteVik.OpenControl.ReadHistoryErrorMsgRequest) As GalteVik.OpenControl.ReadHistoryErrorMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadHistoryErrorMsg
            ' A long reply is bounded by MaxReceivedMessageSize, 65536 bytes unless raised,
            ' exactly as for ReadHistoryEmergMsg.
            Return MyBase.Channel.ReadHistoryErrorMsg(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ReadHistoryErrorMsg, returning only the reply body.
        ''' </summary>
        Function ReadHistoryErrorMsg(ByVal ReadHistoryErrorMsg1 As GalteVik.OpenControl.ReadHistoryErrorMsg) As GalteVik.OpenControl.ReadHistoryErrorMsgR
            Dim inValue As GalteVik.OpenControl.ReadHistoryErrorMsgRequest = New GalteVik.OpenControl.ReadHistoryErrorMsgRequest
            inValue.ReadHistoryErrorMsg = ReadHistoryErrorMsg1
            Dim retVal As GalteVik.OpenControl.ReadHistoryErrorMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadHistoryErrorMsg(inValue)
            Return retVal.ReadHistoryErrorMsgR
        End Function
        
        ''' <summary>
        ''' Interface member for ReadHistoryLogMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadHistoryLogMsg(ByVal request As GalteVik.OpenControl.ReadHistoryLogMsgRequest) As GalteVik.OpenControl.ReadHistoryLogMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadHistoryLogMsg
            ' Forwarded as is. Size quotas on the client's binding apply to its reply too.
            Return MyBase.Channel.ReadHistoryLogMsg(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ReadHistoryLogMsg. Nothing is stored between calls.
        ''' </summary>
        Function ReadHistoryLogMsg(ByVal ReadHistoryLogMsg1 As GalteVik.OpenControl.ReadHistoryLogMsg) As GalteVik.OpenControl.ReadHistoryLogMsgR
            Dim inValue As GalteVik.OpenControl.ReadHistoryLogMsgRequest = New GalteVik.OpenControl.ReadHistoryLogMsgRequest
            inValue.ReadHistoryLogMsg = ReadHistoryLogMsg1
            Dim retVal As GalteVik.OpenControl.ReadHistoryLogMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadHistoryLogMsg(inValue)
            Return retVal.ReadHistoryLogMsgR
        End Function
        
        ''' <summary>
        ''' Interface-side member for ReadHistoryAnomalyMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadHistoryAnomalyMsg(ByVal request As GalteVik.OpenControl.ReadHistoryAnomalyMsgRequest) As GalteVik.OpenControl.ReadHistoryAnomalyMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadHistoryAnomalyMsg
            ' Forwarded without change. Any exception reaches the caller unchanged.
            Return MyBase.Channel.ReadHistoryAnomalyMsg(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ReadHistoryAnomalyMsg, returning the ReadHistoryAnomalyMsgR body.
        ''' </summary>
        Function ReadHistoryAnomalyMsg(ByVal ReadHistoryAnomalyMsg1 As GalteVik.OpenControl.ReadHistoryAnomalyMsg) As GalteVik.OpenControl.ReadHistoryAnomalyMsgR
            Dim inValue As GalteVik.OpenControl.ReadHistoryAnomalyMsgRequest = New GalteVik.OpenControl.ReadHistoryAnomalyMsgRequest
            inValue.ReadHistoryAnomalyMsg = ReadHistoryAnomalyMsg1
            Dim retVal As GalteVik.OpenControl.ReadHistoryAnomalyMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadHistoryAnomalyMsg(inValue)
            Return retVal.ReadHistoryAnomalyMsgR
        End Function
        
        ''' <summary>
        ''' Interface member for ReadCurrentErrorMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadCurrentErrorMsg(ByVal request As GalteVik.OpenControl.ReadCurrentErrorMsgRequest) As GalteVik.OpenControl.ReadCurrentErrorMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadCurrentErrorMsg
            ' The answer reflects the service at reply time only. Polling needs repeated calls,
            ' each a full round trip.
            Return MyBase.Channel.ReadCurrentErrorMsg(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ReadCurrentErrorMsg, wrapping its argument in a new request.
        ''' </summary>
        Function ReadCurrentErrorMsg(ByVal ReadCurrentErrorMsg1 As GalteVik.OpenControl.ReadCurrentErrorMsg) As GalteVik.OpenControl.ReadCurrentErrorMsgR
            Dim inValue As GalteVik.OpenControl.ReadCurrentErrorMsgRequest = New GalteVik.OpenControl.ReadCurrentErrorMsgRequest
            inValue.ReadCurrentErrorMsg = ReadCurrentErrorMsg1
            Dim retVal As GalteVik.OpenControl.ReadCurrentErrorMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadCurrentErrorMsg(inValue)
            Return retVal.ReadCurrentErrorMsgR
        End Function
        
        ''' <summary>
        ''' Interface-side half of ReadCurrentEmergMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadCurrentEmergMsg(ByVal request As GalteVik.OpenControl.ReadCurrentEmergMsgRequest) As GalteVik.OpenControl.ReadCurrentEmergMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadCurrentEmergMsg
            ' Shares this client's channel. A transport failure here also stops every other
            ' operation until the client is rebuilt.
            Return MyBase.Channel.ReadCurrentEmergMsg(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ReadCurrentEmergMsg, returning only its reply body.
        ''' </summary>
        Function ReadCurrentEmergMsg(ByVal ReadCurrentEmergMsg1 As GalteVik.OpenControl.ReadCurrentEmergMsg) As GalteVik.OpenControl.ReadCurrentEmergMsgR
            Dim inValue As GalteVik.OpenControl.ReadCurrentEmergMsgRequest = New GalteVik.OpenControl.ReadCurrentEmergMsgRequest
            inValue.ReadCurrentEmergMsg = ReadCurrentEmergMsg1
            Dim retVal As GalteVik.OpenControl.ReadCurrentEmergMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadCurrentEmergMsg(inValue)
            Return retVal.ReadCurrentEmergMsgR
        End Function
        
        ''' <summary>
        ''' Interface member for ReadCurrentAnomalyMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadCurrentAnomalyMsg(ByVal request As GalteVik.OpenControl.ReadCurrentAnomalyMsgRequest) As GalteVik.OpenControl.ReadCurrentAnomalyMsgResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadCurrentAnomalyMsg
            ' Forwarded as is. Waiting is bounded only by the binding's SendTimeout.
            Return MyBase.Channel.ReadCurrentAnomalyMsg(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ReadCurrentAnomalyMsg. A Nothing result means the reply held no body
        ''' element.
        ''' </summary>
        Function ReadCurrentAnomalyMsg(ByVal ReadCurrentAnomalyMsg1 As GalteVik.OpenControl.ReadCurrentAnomalyMsg) As GalteVik.OpenControl.ReadCurrentAnomalyMsgR
            Dim inValue As GalteVik.OpenControl.ReadCurrentAnomalyMsgRequest = New GalteVik.OpenControl.ReadCurrentAnomalyMsgRequest
            inValue.ReadCurrentAnomalyMsg = ReadCurrentAnomalyMsg1
            Dim retVal As GalteVik.OpenControl.ReadCurrentAnomalyMsgResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadCurrentAnomalyMsg(inValue)
            Return retVal.ReadCurrentAnomalyMsgR
        End Function
        
        ''' <summary>
        ''' Interface-side member for GetPTechSizes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetPTechSizes(ByVal request As GalteVik.OpenControl.GetPTechSizesRequest) As GalteVik.OpenControl.GetPTechSizesResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetPTechSizes
            ' Forwarded without change. The returned values are not kept for use by LoadPTech or
            ' any other member.
            Return MyBase.Channel.GetPTechSizes(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetPTechSizes, returning a new body per call.
        ''' </summary>
        Function GetPTechSizes(ByVal GetPTechSizes1 As GalteVik.OpenControl.GetPTechSizes) As GalteVik.OpenControl.GetPTechSizesR
            Dim inValue As GalteVik.OpenControl.GetPTechSizesRequest = New GalteVik.OpenControl.GetPTechSizesRequest
            inValue.GetPTechSizes = GetPTechSizes1
            Dim retVal As GalteVik.OpenControl.GetPTechSizesResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetPTechSizes(inValue)
            Return retVal.GetPTechSizesR
        End Function
        
        ''' <summary>
        ''' Interface member for LoadPTech.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LoadPTech(ByVal request As GalteVik.OpenControl.LoadPTechRequest) As GalteVik.OpenControl.LoadPTechResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LoadPTech
            ' A large request body is limited by the service's own received-size limit, not by
            ' this client's.
            Return MyBase.Channel.LoadPTech(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LoadPTech. Its argument is not checked against anything GetPTechSizes
        ''' returned.
        ''' </summary>
        Function LoadPTech(ByVal LoadPTech1 As GalteVik.OpenControl.LoadPTech) As GalteVik.OpenControl.LoadPTechR
            Dim inValue As GalteVik.OpenControl.LoadPTechRequest = New GalteVik.OpenControl.LoadPTechRequest
            inValue.LoadPTech = LoadPTech1
            Dim retVal As GalteVik.OpenControl.LoadPTechResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LoadPTech(inValue)
            Return retVal.LoadPTechR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetMarkerInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetMarkerInfo(ByVal request As GalteVik.OpenControl.GetMarkerInfoRequest) As GalteVik.OpenControl.GetMarkerInfoResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetMarkerInfo
            ' Forwarded as is. The reply is deserialized into a new object.
            Return MyBase.Channel.GetMarkerInfo(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetMarkerInfo, returning the GetMarkerInfoR body.
        ''' </summary>
        Function GetMarkerInfo(ByVal GetMarkerInfo1 As GalteVik.OpenControl.GetMarkerInfo) As GalteVik.OpenControl.GetMarkerInfoR
            Dim inValue As GalteVik.OpenControl.GetMarkerInfoRequest = New GalteVik.OpenControl.GetMarkerInfoRequest
            inValue.GetMarkerInfo = GetMarkerInfo1
            Dim retVal As GalteVik.OpenControl.GetMarkerInfoResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetMarkerInfo(inValue)
            Return retVal.GetMarkerInfoR
        End Function
        
        ''' <summary>
        ''' Interface member for ManagePartProgram.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ManagePartProgram(ByVal request As GalteVik.OpenControl.ManagePartProgramRequest) As GalteVik.OpenControl.ManagePartProgramResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ManagePartProgram
            ' Forwarded without change. A timeout leaves unknown whether the service acted on the
            ' request.
            Return MyBase.Channel.ManagePartProgram(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ManagePartProgram. The body is sent once, with no retry.
        ''' </summary>
        Function ManagePartProgram(ByVal ManagePartProgram1 As GalteVik.OpenControl.ManagePartProgram) As GalteVik.OpenControl.ManagePartProgramR
            Dim inValue As GalteVik.OpenControl.ManagePartProgramRequest = New GalteVik.OpenControl.ManagePartProgramRequest
            inValue.ManagePartProgram = ManagePartProgram1
            Dim retVal As GalteVik.OpenControl.ManagePartProgramResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ManagePartProgram(inValue)
            Return retVal.ManagePartProgramR
        End Function
        
        ''' <summary>
        ''' Interface-side member for LogFSOpenFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSOpenFile(ByVal request As GalteVik.OpenControl.LogFSOpenFileRequest) As GalteVik.OpenControl.LogFSOpenFileResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSOpenFile
            ' Whatever the reply identifies for later record calls must be kept by the caller,
            ' since this class stores nothing from it.
            Return MyBase.Channel.LogFSOpenFile(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSOpenFile. If the client faults before LogFSCloseFile is sent, that
        ''' close cannot go out on this instance.
        ''' </summary>
        Function LogFSOpenFile(ByVal LogFSOpenFile1 As GalteVik.OpenControl.LogFSOpenFile) As GalteVik.OpenControl.LogFSOpenFileR
            Dim inValue As GalteVik.OpenControl.LogFSOpenFileRequest = New GalteVik.OpenControl.LogFSOpenFileRequest
            inValue.LogFSOpenFile = LogFSOpenFile1
            Dim retVal As GalteVik.OpenControl.LogFSOpenFileResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSOpenFile(inValue)
            Return retVal.LogFSOpenFileR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSCloseFile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSCloseFile(ByVal request As GalteVik.OpenControl.LogFSCloseFileRequest) As GalteVik.OpenControl.LogFSCloseFileResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSCloseFile
            ' Forwarded as is. It does not close or dispose this client.
            Return MyBase.Channel.LogFSCloseFile(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSCloseFile, returning only its reply body.
        ''' </summary>
        Function LogFSCloseFile(ByVal LogFSCloseFile1 As GalteVik.OpenControl.LogFSCloseFile) As GalteVik.OpenControl.LogFSCloseFileR
            Dim inValue As GalteVik.OpenControl.LogFSCloseFileRequest = New GalteVik.OpenControl.LogFSCloseFileRequest
            inValue.LogFSCloseFile = LogFSCloseFile1
            Dim retVal As GalteVik.OpenControl.LogFSCloseFileResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSCloseFile(inValue)
            Return retVal.LogFSCloseFileR
        End Function
        
        ''' <summary>
        ''' Interface-side half of LogFSWriteRecord.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSWriteRecord(ByVal request As GalteVik.OpenControl.LogFSWriteRecordRequest) As GalteVik.OpenControl.LogFSWriteRecordResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSWriteRecord
            ' Each record is a separate exchange. A timeout on one leaves unknown whether that
            ' record was written.
            Return MyBase.Channel.LogFSWriteRecord(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSWriteRecord. The argument is not copied, so it must stay unchanged
        ''' until the call returns.
        ''' </summary>
        Function LogFSWriteRecord(ByVal LogFSWriteRecord1 As GalteVik.OpenControl.LogFSWriteRecord) As GalteVik.OpenControl.LogFSWriteRecordR
            Dim inValue As GalteVik.OpenControl.LogFSWriteRecordRequest = New GalteVik.OpenControl.LogFSWriteRecordRequest
            inValue.LogFSWriteRecord = LogFSWriteRecord1
            Dim retVal As GalteVik.OpenControl.LogFSWriteRecordResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSWriteRecord(inValue)
            Return retVal.LogFSWriteRecordR
        End Function
        
        ''' <summary>
        ''' Interface member for LogFSReadRecord.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_LogFSReadRecord(ByVal request As GalteVik.OpenControl.LogFSReadRecordRequest) As GalteVik.OpenControl.LogFSReadRecordResponse Implements GalteVik.OpenControl.OPENcontrolPortType.LogFSReadRecord
            ' Forwarded without change. The reply is bounded by the client's received-message
            ' size.
            Return MyBase.Channel.LogFSReadRecord(request)
        End Function
        
        ''' <summary>
        ''' Public entry for LogFSReadRecord, returning a new body per call.
        ''' </summary>
        Function LogFSReadRecord(ByVal LogFSReadRecord1 As GalteVik.OpenControl.LogFSReadRecord) As GalteVik.OpenControl.LogFSReadRecordR
            Dim inValue As GalteVik.OpenControl.LogFSReadRecordRequest = New GalteVik.OpenControl.LogFSReadRecordRequest
            inValue.LogFSReadRecord = LogFSReadRecord1
            Dim retVal As GalteVik.OpenControl.LogFSReadRecordResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).LogFSReadRecord(inValue)
            Return retVal.LogFSReadRecordR
        End Function
        
        ''' <summary>
        ''' Interface-side member for ReadRemapDefinitions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_ReadRemapDefinitions(ByVal request As GalteVik.OpenControl.ReadRemapDefinitionsRequest) As GalteVik.OpenControl.ReadRemapDefinitionsResponse Implements GalteVik.OpenControl.OPENcontrolPortType.ReadRemapDefinitions
            ' Forwarded as is. Long replies count against the client's size and string quotas.
            Return MyBase.Channel.ReadRemapDefinitions(request)
        End Function
        
        ''' <summary>
        ''' Public entry for ReadRemapDefinitions, returning only the reply body.
        ''' </summary>
        Function ReadRemapDefinitions(ByVal ReadRemapDefinitions1 As GalteVik.OpenControl.ReadRemapDefinitions) As GalteVik.OpenControl.ReadRemapDefinitionsR
            Dim inValue As GalteVik.OpenControl.ReadRemapDefinitionsRequest = New GalteVik.OpenControl.ReadRemapDefinitionsRequest
            inValue.ReadRemapDefinitions = ReadRemapDefinitions1
            Dim retVal As GalteVik.OpenControl.ReadRemapDefinitionsResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).ReadRemapDefinitions(inValue)
            Return retVal.ReadRemapDefinitionsR
        End Function
        
        ''' <summary>
        ''' Interface member for WriteRemapDefinitions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_WriteRemapDefinitions(ByVal request As GalteVik.OpenControl.WriteRemapDefinitionsRequest) As GalteVik.OpenControl.WriteRemapDefinitionsResponse Implements GalteVik.OpenControl.OPENcontrolPortType.WriteRemapDefinitions
            ' A large request is limited by the service's received-size limit. The failure then
            ' comes from the service side.
            Return MyBase.Channel.WriteRemapDefinitions(request)
        End Function
        
        ''' <summary>
        ''' Public entry for WriteRemapDefinitions. Nothing is checked before sending.
        ''' </summary>
        Function WriteRemapDefinitions(ByVal WriteRemapDefinitions1 As GalteVik.OpenControl.WriteRemapDefinitions) As GalteVik.OpenControl.WriteRemapDefinitionsR
            Dim inValue As GalteVik.OpenControl.WriteRemapDefinitionsRequest = New GalteVik.OpenControl.WriteRemapDefinitionsRequest
            inValue.WriteRemapDefinitions = WriteRemapDefinitions1
            Dim retVal As GalteVik.OpenControl.WriteRemapDefinitionsResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).WriteRemapDefinitions(inValue)
            Return retVal.WriteRemapDefinitionsR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetServoPar.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetServoPar(ByVal request As GalteVik.OpenControl.GetServoParRequest) As GalteVik.OpenControl.GetServoParResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetServoPar
            ' Forwarded without change. No value is cached for SetServoPar or any other member.
            Return MyBase.Channel.GetServoPar(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetServoPar, returning the GetServoParR body.
        ''' </summary>
        Function GetServoPar(ByVal GetServoPar1 As GalteVik.OpenControl.GetServoPar) As GalteVik.OpenControl.GetServoParR
            Dim inValue As GalteVik.OpenControl.GetServoParRequest = New GalteVik.OpenControl.GetServoParRequest
            inValue.GetServoPar = GetServoPar1
            Dim retVal As GalteVik.OpenControl.GetServoParResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetServoPar(inValue)
            Return retVal.GetServoParR
        End Function
        
        ''' <summary>
        ''' Interface member for SetServoPar.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetServoPar(ByVal request As GalteVik.OpenControl.SetServoParRequest) As GalteVik.OpenControl.SetServoParResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetServoPar
            ' Passed through as is. Rejected values surface as a fault or in the reply body.
            Return MyBase.Channel.SetServoPar(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetServoPar. A repeated call after a timeout sends the same request
        ''' again.
        ''' </summary>
        Function SetServoPar(ByVal SetServoPar1 As GalteVik.OpenControl.SetServoPar) As GalteVik.OpenControl.SetServoParR
            Dim inValue As GalteVik.OpenControl.SetServoParRequest = New GalteVik.OpenControl.SetServoParRequest
            inValue.SetServoPar = SetServoPar1
            Dim retVal As GalteVik.OpenControl.SetServoParResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetServoPar(inValue)
            Return retVal.SetServoParR
        End Function
        
        ''' <summary>
        ''' Interface-side member for GetCNCRegKey.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetCNCRegKey(ByVal request As GalteVik.OpenControl.GetCNCRegKeyRequest) As GalteVik.OpenControl.GetCNCRegKeyResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetCNCRegKey
            ' Forwarded without change. The reply is returned to the caller and not stored here.
            Return MyBase.Channel.GetCNCRegKey(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetCNCRegKey, wrapping its argument in a new request.
        ''' </summary>
        Function GetCNCRegKey(ByVal GetCNCRegKey1 As GalteVik.OpenControl.GetCNCRegKey) As GalteVik.OpenControl.GetCNCRegKeyR
            Dim inValue As GalteVik.OpenControl.GetCNCRegKeyRequest = New GalteVik.OpenControl.GetCNCRegKeyRequest
            inValue.GetCNCRegKey = GetCNCRegKey1
            Dim retVal As GalteVik.OpenControl.GetCNCRegKeyResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetCNCRegKey(inValue)
            Return retVal.GetCNCRegKeyR
        End Function
        
        ''' <summary>
        ''' Interface member for SetIpAddress.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SetIpAddress(ByVal request As GalteVik.OpenControl.SetIpAddressRequest) As GalteVik.OpenControl.SetIpAddressResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SetIpAddress
            ' This client's endpoint address is fixed at construction and not updated by this
            ' call. Reaching the service at any other address needs a new client built with that
            ' address.
            Return MyBase.Channel.SetIpAddress(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SetIpAddress, returning only its reply body.
        ''' </summary>
        Function SetIpAddress(ByVal SetIpAddress1 As GalteVik.OpenControl.SetIpAddress) As GalteVik.OpenControl.SetIpAddressR
            Dim inValue As GalteVik.OpenControl.SetIpAddressRequest = New GalteVik.OpenControl.SetIpAddressRequest
            inValue.SetIpAddress = SetIpAddress1
            Dim retVal As GalteVik.OpenControl.SetIpAddressResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SetIpAddress(inValue)
            Return retVal.SetIpAddressR
        End Function
        
        ''' <summary>
        ''' Interface-side half of GetProcInInput.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_GetProcInInput(ByVal request As GalteVik.OpenControl.GetProcInInputRequest) As GalteVik.OpenControl.GetProcInInputResponse Implements GalteVik.OpenControl.OPENcontrolPortType.GetProcInInput
            ' Forwarded as is. The answer reflects the service at reply time only.
            Return MyBase.Channel.GetProcInInput(request)
        End Function
        
        ''' <summary>
        ''' Public entry for GetProcInInput. Nothing links it to a later SndProcInpData call in this
        ''' class.
        ''' </summary>
        Function GetProcInInput(ByVal GetProcInInput1 As GalteVik.OpenControl.GetProcInInput) As GalteVik.OpenControl.GetProcInInputR
            Dim inValue As GalteVik.OpenControl.GetProcInInputRequest = New GalteVik.OpenControl.GetProcInInputRequest
            inValue.GetProcInInput = GetProcInInput1
            Dim retVal As GalteVik.OpenControl.GetProcInInputResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).GetProcInInput(inValue)
            Return retVal.GetProcInInputR
        End Function
        
        ''' <summary>
        ''' Interface member for SndProcInpData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function OpenControl_OPENcontrolPortType_SndProcInpData(ByVal request As GalteVik.OpenControl.SndProcInpDataRequest) As GalteVik.OpenControl.SndProcInpDataResponse Implements GalteVik.OpenControl.OPENcontrolPortType.SndProcInpData
            ' Forwarded without change. A timeout leaves unknown whether the data reached the
            ' service.
            Return MyBase.Channel.SndProcInpData(request)
        End Function
        
        ''' <summary>
        ''' Public entry for SndProcInpData, the same wrap, call and unwrap as the other public
        ''' methods.
        ''' </summary>
        Function SndProcInpData(ByVal SndProcInpData1 As GalteVik.OpenControl.SndProcInpData) As GalteVik.OpenControl.SndProcInpDataR
            Dim inValue As GalteVik.OpenControl.SndProcInpDataRequest = New GalteVik.OpenControl.SndProcInpDataRequest
            inValue.SndProcInpData = SndProcInpData1
            Dim retVal As GalteVik.OpenControl.SndProcInpDataResponse = CType(Me,GalteVik.OpenControl.OPENcontrolPortType).SndProcInpData(inValue)
            ' Returns the SndProcInpDataR body, or Nothing when the reply carries none.
            Return retVal.SndProcInpDataR
        End Function
    End Class
End Namespace
