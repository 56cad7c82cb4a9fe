' Client-side SOAP calls that read a binary file from a remote service, read and change a security
' level, list, add, remove and reload named drives, and create directories and files. Each
' operation is a blocking function that sends its inputs through the inherited Invoke and copies
' the positional result array into the return value and the ByRef outputs. Each operation also has
' a pair of Async overloads that send through InvokeAsync with a completion delegate, created once
' per operation and then reused. That delegate wraps the raw results in an event-args object and
' raises the matching Completed event. Apart from those cached delegates, the operations share
' only the connection settings inherited from the base protocol class.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference

    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Document/literal wrapped binding: the inputs travel as child elements of one wrapper
        ''' element in the urn:OPENcontrol namespace, and the reply is read from the GetBinaryFile-R
        ''' element. The retval element becomes the function's return value. IsNullable lets a
        ''' Nothing PathName go out as a nil element. The base64Binary data type makes the received
        ''' bytes arrive as base64 text that the serializer turns back into a Byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetBinaryFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetBinaryFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal PathName As String, ByVal Size As UInteger, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=True)> ByRef Data() As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only PathName and Size go into the request; Data, ErrClass and ErrNum are pure
            ' outputs, and whatever the caller passes in for them is ignored and overwritten.
            ' Invoke blocks until the reply arrives. A SOAP fault or transport error surfaces as
            ' an exception thrown here, so on that path none of the ByRef outputs are assigned.
            Dim results() As Object = Me.Invoke("GetBinaryFile", New Object() {PathName, Size})
            ' Invoke returns the retval at index 0, followed by the output elements in declared
            ' order: 1 is Data, 2 is ErrClass, 3 is ErrNum. Because Data is nullable, a nil
            ' element in the reply leaves Data as Nothing rather than as an empty array.
            Data = CType(results(1), Byte())
            ' Converting an Object slot that holds Nothing to UInteger yields 0, so a missing
            ' value reads the same as a zero value.
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            ' The status value is returned only after all three outputs are assigned, so a caller
            ' that checks it can rely on Data, ErrClass and ErrNum already holding this reply's
            ' values.
            Return CType(results(0), UShort)
        End Function

        ''' <summary>
        ''' Passes Nothing as the user state, so a handler of GetBinaryFileCompleted cannot tell
        ''' this call apart from other pending GetBinaryFile calls by UserState.
        ''' </summary>
        Public Overloads Sub GetBinaryFileAsync(ByVal PathName As String, ByVal Size As UInteger)
            Me.GetBinaryFileAsync(PathName, Size, Nothing)
        End Sub

        Public Overloads Sub GetBinaryFileAsync(ByVal PathName As String, ByVal Size As UInteger, ByVal userState As Object)
            ' The completion delegate is built on the first async call and kept. Every later call
            ' on this proxy instance reuses the same delegate instead of allocating a new one.
            If (Me.GetBinaryFileOperationCompleted Is Nothing) Then
                Me.GetBinaryFileOperationCompleted = AddressOf Me.OnGetBinaryFileOperationCompleted
            End If
            ' The request array must keep the same order as in the blocking GetBinaryFile, because
            ' the serializer maps values to elements by position. InvokeAsync returns at once, and
            ' the delegate runs later, when the call finishes, fails or is cancelled.
            Me.InvokeAsync("GetBinaryFile", New Object() {PathName, Size}, Me.GetBinaryFileOperationCompleted, userState)
        End Sub

        Private Sub OnGetBinaryFileOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to the Completed event, the outcome is dropped,
            ' including any error, so a failed async call with no subscriber goes unnoticed.
            If (Not (Me.GetBinaryFileCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands its callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the same layout as the blocking call (index 0 retval, 1 Data, 2
                ' ErrClass, 3 ErrNum). Error, Cancelled and UserState are passed on unchanged, so
                ' the handler must check Error before reading any result.
                RaiseEvent GetBinaryFileCompleted(Me, New GetBinaryFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The same wrapped literal binding as GetBinaryFile, with the reply read from
        ''' LogFSSetSecurityLevel-R. Password is nullable, so Nothing goes out as a nil element
        ''' rather than being left out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSSetSecurityLevel-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSSetSecurityLevel(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal Password As String, ByVal SecurityLevel As SECURITYLEVEL, ByRef OldSecurityLevel As SECURITYLEVEL, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Password and the requested SecurityLevel are the only inputs. OldSecurityLevel is
            ' output only, so its incoming value is never sent.
            Dim results() As Object = Me.Invoke("LogFSSetSecurityLevel", New Object() {Password, SecurityLevel})
            ' Slot 1 holds the level that the reply reports for OldSecurityLevel. It is cast
            ' straight to SECURITYLEVEL, and slots 2 and 3 follow with ErrClass and ErrNum.
            OldSecurityLevel = CType(results(1), SECURITYLEVEL)
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSSetSecurityLevelAsync(ByVal Password As String, ByVal SecurityLevel As SECURITYLEVEL)
            Me.LogFSSetSecurityLevelAsync(Password, SecurityLevel, Nothing)
        End Sub

        ''' <summary>
        ''' Both inputs go into the array in the same order as in the blocking call. Any userState
        ''' passed here is handed back on LogFSSetSecurityLevelCompleted, so concurrent calls can be
        ''' told apart.
        ''' </summary>
        Public Overloads Sub LogFSSetSecurityLevelAsync(ByVal Password As String, ByVal SecurityLevel As SECURITYLEVEL, ByVal userState As Object)
            If (Me.LogFSSetSecurityLevelOperationCompleted Is Nothing) Then
                Me.LogFSSetSecurityLevelOperationCompleted = AddressOf Me.OnLogFSSetSecurityLevelOperationCompleted
            End If
            Me.InvokeAsync("LogFSSetSecurityLevel", New Object() {Password, SecurityLevel}, Me.LogFSSetSecurityLevelOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSSetSecurityLevelOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSSetSecurityLevelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the four-slot layout of the blocking LogFSSetSecurityLevel. A
                ' handler reads index 1 for the old level only after it has checked Error and
                ' Cancelled.
                RaiseEvent LogFSSetSecurityLevelCompleted(Me, New LogFSSetSecurityLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSGetSecurityLevel-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSGetSecurityLevel(ByRef SecurityLevel As SECURITYLEVEL, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' New Object(-1) {} is a zero-length array (upper bound -1), so the request wrapper
            ' has no child elements. The reply still fills four slots.
            Dim results() As Object = Me.Invoke("LogFSGetSecurityLevel", New Object(-1) {})
            ' Here SecurityLevel is an output read from slot 1. In LogFSSetSecurityLevel and
            ' LogFSGetDrivePath the parameter of the same name is an input that is sent.
            SecurityLevel = CType(results(1), SECURITYLEVEL)
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSGetSecurityLevelAsync()
            Me.LogFSGetSecurityLevelAsync(Nothing)
        End Sub

        Public Overloads Sub LogFSGetSecurityLevelAsync(ByVal userState As Object)
            If (Me.LogFSGetSecurityLevelOperationCompleted Is Nothing) Then
                Me.LogFSGetSecurityLevelOperationCompleted = AddressOf Me.OnLogFSGetSecurityLevelOperationCompleted
            End If
            ' Sends the same empty request as the blocking call. The userState from the overload
            ' at 79 is the only way to correlate the LogFSGetSecurityLevelCompleted event with
            ' this call.
            Me.InvokeAsync("LogFSGetSecurityLevel", New Object(-1) {}, Me.LogFSGetSecurityLevelOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSGetSecurityLevelOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSGetSecurityLevelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSGetSecurityLevelCompleted(Me, New LogFSGetSecurityLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSLongFileNames-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSLongFileNames(ByRef UseLongFileNames As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends no inputs; the reply is read from LogFSLongFileNames-R with retval at index 0.
            Dim results() As Object = Me.Invoke("LogFSLongFileNames", New Object(-1) {})
            ' The value is typed UShort, not Boolean, and is handed back exactly as received. The
            ' proxy does not map it to a true/false flag.
            UseLongFileNames = CType(results(1), UShort)
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSLongFileNamesAsync()
            Me.LogFSLongFileNamesAsync(Nothing)
        End Sub

        Public Overloads Sub LogFSLongFileNamesAsync(ByVal userState As Object)
            If (Me.LogFSLongFileNamesOperationCompleted Is Nothing) Then
                Me.LogFSLongFileNamesOperationCompleted = AddressOf Me.OnLogFSLongFileNamesOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking call. Results on
            ' LogFSLongFileNamesCompleted then hold retval, UseLongFileNames, ErrClass and ErrNum
            ' at indices 0 to 3.
            Me.InvokeAsync("LogFSLongFileNames", New Object(-1) {}, Me.LogFSLongFileNamesOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSLongFileNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSLongFileNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSLongFileNamesCompleted(Me, New LogFSLongFileNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSGetNumDrive-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSGetNumDrive(ByRef NumHiddenDrive As UShort, ByRef NumUserDrive As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' This reply has five slots instead of four because it carries two outputs before the
            ' error pair: 0 retval, 1 NumHiddenDrive, 2 NumUserDrive, 3 ErrClass, 4 ErrNum.
            Dim results() As Object = Me.Invoke("LogFSGetNumDrive", New Object(-1) {})
            NumHiddenDrive = CType(results(1), UShort)
            NumUserDrive = CType(results(2), UShort)
            ' ErrClass and ErrNum sit one index later than in the other four-slot methods. Copying
            ' the index pattern from a neighbouring method would read NumUserDrive as ErrClass and
            ' drop ErrNum.
            ErrClass = CType(results(3), UInteger)
            ErrNum = CType(results(4), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSGetNumDriveAsync()
            Me.LogFSGetNumDriveAsync(Nothing)
        End Sub

        Public Overloads Sub LogFSGetNumDriveAsync(ByVal userState As Object)
            If (Me.LogFSGetNumDriveOperationCompleted Is Nothing) Then
                Me.LogFSGetNumDriveOperationCompleted = AddressOf Me.OnLogFSGetNumDriveOperationCompleted
            End If
            Me.InvokeAsync("LogFSGetNumDrive", New Object(-1) {}, Me.LogFSGetNumDriveOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSGetNumDriveOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSGetNumDriveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler must read the Results array with the same five-slot layout as the
                ' blocking LogFSGetNumDrive, not with the four-slot layout of the other
                ' operations.
                RaiseEvent LogFSGetNumDriveCompleted(Me, New LogFSGetNumDriveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSGetDriveList-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSGetDriveList(ByVal Index As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef DriveName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Index is the only input, and each call returns one drive name. The proxy does no
            ' range check, so any UShort goes to the service as is. For example, Index 3 sends a
            ' single element holding 3, and the name comes back in slot 1.
            Dim results() As Object = Me.Invoke("LogFSGetDriveList", New Object() {Index})
            ' DriveName is nullable, so a nil element in the reply leaves Nothing here rather than
            ' an empty string.
            DriveName = CType(results(1), String)
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSGetDriveListAsync(ByVal Index As UShort)
            Me.LogFSGetDriveListAsync(Index, Nothing)
        End Sub

        Public Overloads Sub LogFSGetDriveListAsync(ByVal Index As UShort, ByVal userState As Object)
            If (Me.LogFSGetDriveListOperationCompleted Is Nothing) Then
                Me.LogFSGetDriveListOperationCompleted = AddressOf Me.OnLogFSGetDriveListOperationCompleted
            End If
            ' Sends only Index. The userState from the overload at 161 lets a handler match each
            ' LogFSGetDriveListCompleted event to the Index that was requested, when several
            ' lookups are pending.
            Me.InvokeAsync("LogFSGetDriveList", New Object() {Index}, Me.LogFSGetDriveListOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSGetDriveListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSGetDriveListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSGetDriveListCompleted(Me, New LogFSGetDriveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSGetHiddenDriveList-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSGetHiddenDriveList(ByVal Index As UShort, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef DriveName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Same request and reply shape as LogFSGetDriveList: one Index in; retval, DriveName,
            ' ErrClass and ErrNum out. Only the operation name and the reply element
            ' LogFSGetHiddenDriveList-R differ.
            Dim results() As Object = Me.Invoke("LogFSGetHiddenDriveList", New Object() {Index})
            DriveName = CType(results(1), String)
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSGetHiddenDriveListAsync(ByVal Index As UShort)
            Me.LogFSGetHiddenDriveListAsync(Index, Nothing)
        End Sub

        Public Overloads Sub LogFSGetHiddenDriveListAsync(ByVal Index As UShort, ByVal userState As Object)
            If (Me.LogFSGetHiddenDriveListOperationCompleted Is Nothing) Then
                Me.LogFSGetHiddenDriveListOperationCompleted = AddressOf Me.OnLogFSGetHiddenDriveListOperationCompleted
            End If
            ' Uses its own cached delegate and its own event, so hidden-drive lookups never raise
            ' LogFSGetDriveListCompleted, even when both kinds of call are pending at once.
            Me.InvokeAsync("LogFSGetHiddenDriveList", New Object() {Index}, Me.LogFSGetHiddenDriveListOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSGetHiddenDriveListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSGetHiddenDriveListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSGetHiddenDriveListCompleted(Me, New LogFSGetHiddenDriveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSGetDrivePath-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSGetDrivePath(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal DriveName As String, ByVal SecurityLevel As SECURITYLEVEL, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef DrivePath As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' DriveName and SecurityLevel are sent in that order. DrivePath is output only and
            ' comes back in slot 1, followed by ErrClass and ErrNum.
            Dim results() As Object = Me.Invoke("LogFSGetDrivePath", New Object() {DriveName, SecurityLevel})
            ' DrivePath is nullable, so it can come back as Nothing. Callers that use it as a path
            ' should test for Nothing first.
            DrivePath = CType(results(1), String)
            ErrClass = CType(results(2), UInteger)
            ErrNum = CType(results(3), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSGetDrivePathAsync(ByVal DriveName As String, ByVal SecurityLevel As SECURITYLEVEL)
            Me.LogFSGetDrivePathAsync(DriveName, SecurityLevel, Nothing)
        End Sub

        Public Overloads Sub LogFSGetDrivePathAsync(ByVal DriveName As String, ByVal SecurityLevel As SECURITYLEVEL, ByVal userState As Object)
            If (Me.LogFSGetDrivePathOperationCompleted Is Nothing) Then
                Me.LogFSGetDrivePathOperationCompleted = AddressOf Me.OnLogFSGetDrivePathOperationCompleted
            End If
            ' Keeps the same two-element order as the blocking call; swapping DriveName and
            ' SecurityLevel would attach each value to the wrong request element.
            Me.InvokeAsync("LogFSGetDrivePath", New Object() {DriveName, SecurityLevel}, Me.LogFSGetDrivePathOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSGetDrivePathOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSGetDrivePathCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSGetDrivePathCompleted(Me, New LogFSGetDrivePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSAddDrive-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSAddDrive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal DriveName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal PathName As String, ByVal Temporary As Boolean, ByVal SecurityLevel As SECURITYLEVEL, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Four inputs go out in declared order: DriveName, PathName, Temporary and
            ' SecurityLevel. The Boolean is written as an XML boolean, and both strings may be
            ' nil.
            Dim results() As Object = Me.Invoke("LogFSAddDrive", New Object() {DriveName, PathName, Temporary, SecurityLevel})
            ' With no data outputs the reply has only three slots, so ErrClass is at index 1 and
            ' ErrNum at index 2, one position earlier than in the read-style operations.
            ErrClass = CType(results(1), UInteger)
            ErrNum = CType(results(2), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSAddDriveAsync(ByVal DriveName As String, ByVal PathName As String, ByVal Temporary As Boolean, ByVal SecurityLevel As SECURITYLEVEL)
            Me.LogFSAddDriveAsync(DriveName, PathName, Temporary, SecurityLevel, Nothing)
        End Sub

        Public Overloads Sub LogFSAddDriveAsync(ByVal DriveName As String, ByVal PathName As String, ByVal Temporary As Boolean, ByVal SecurityLevel As SECURITYLEVEL, ByVal userState As Object)
            If (Me.LogFSAddDriveOperationCompleted Is Nothing) Then
                Me.LogFSAddDriveOperationCompleted = AddressOf Me.OnLogFSAddDriveOperationCompleted
            End If
            ' The argument array must list the four inputs in the same order as the blocking
            ' LogFSAddDrive. Results on LogFSAddDriveCompleted then hold retval, ErrClass and
            ' ErrNum at indices 0 to 2.
            Me.InvokeAsync("LogFSAddDrive", New Object() {DriveName, PathName, Temporary, SecurityLevel}, Me.LogFSAddDriveOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSAddDriveOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSAddDriveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSAddDriveCompleted(Me, New LogFSAddDriveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSRemoveDrive-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSRemoveDrive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal DriveName As String, ByVal SecurityLevel As SECURITYLEVEL, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' DriveName and SecurityLevel are sent. The reply uses the three-slot layout: retval,
            ' then ErrClass and ErrNum.
            Dim results() As Object = Me.Invoke("LogFSRemoveDrive", New Object() {DriveName, SecurityLevel})
            ErrClass = CType(results(1), UInteger)
            ErrNum = CType(results(2), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSRemoveDriveAsync(ByVal DriveName As String, ByVal SecurityLevel As SECURITYLEVEL)
            Me.LogFSRemoveDriveAsync(DriveName, SecurityLevel, Nothing)
        End Sub

        Public Overloads Sub LogFSRemoveDriveAsync(ByVal DriveName As String, ByVal SecurityLevel As SECURITYLEVEL, ByVal userState As Object)
            If (Me.LogFSRemoveDriveOperationCompleted Is Nothing) Then
                Me.LogFSRemoveDriveOperationCompleted = AddressOf Me.OnLogFSRemoveDriveOperationCompleted
            End If
            ' Sends the same two inputs as the blocking LogFSRemoveDrive. The outcome reaches only
            ' handlers attached to LogFSRemoveDriveCompleted.
            Me.InvokeAsync("LogFSRemoveDrive", New Object() {DriveName, SecurityLevel}, Me.LogFSRemoveDriveOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSRemoveDriveOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSRemoveDriveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSRemoveDriveCompleted(Me, New LogFSRemoveDriveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSReloadDriveList-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSReloadDriveList(ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Sends no inputs; the only values returned are retval and the error pair in slots 1
            ' and 2.
            Dim results() As Object = Me.Invoke("LogFSReloadDriveList", New Object(-1) {})
            ErrClass = CType(results(1), UInteger)
            ErrNum = CType(results(2), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSReloadDriveListAsync()
            Me.LogFSReloadDriveListAsync(Nothing)
        End Sub

        Public Overloads Sub LogFSReloadDriveListAsync(ByVal userState As Object)
            If (Me.LogFSReloadDriveListOperationCompleted Is Nothing) Then
                Me.LogFSReloadDriveListOperationCompleted = AddressOf Me.OnLogFSReloadDriveListOperationCompleted
            End If
            ' Uses a zero-length argument array, matching the blocking call. Completion is
            ' reported through LogFSReloadDriveListCompleted, with userState handed back
            ' unchanged.
            Me.InvokeAsync("LogFSReloadDriveList", New Object(-1) {}, Me.LogFSReloadDriveListOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSReloadDriveListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSReloadDriveListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSReloadDriveListCompleted(Me, New LogFSReloadDriveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSCreateDir-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSCreateDir(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal PathName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' PathName is the only input and may be sent as nil. The reply uses the three-slot
            ' layout, with ErrClass at 1 and ErrNum at 2.
            Dim results() As Object = Me.Invoke("LogFSCreateDir", New Object() {PathName})
            ErrClass = CType(results(1), UInteger)
            ErrNum = CType(results(2), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSCreateDirAsync(ByVal PathName As String)
            Me.LogFSCreateDirAsync(PathName, Nothing)
        End Sub

        Public Overloads Sub LogFSCreateDirAsync(ByVal PathName As String, ByVal userState As Object)
            If (Me.LogFSCreateDirOperationCompleted Is Nothing) Then
                Me.LogFSCreateDirOperationCompleted = AddressOf Me.OnLogFSCreateDirOperationCompleted
            End If
            ' Sends only PathName. A handler of LogFSCreateDirCompleted gets retval, ErrClass and
            ' ErrNum at indices 0 to 2 of Results.
            Me.InvokeAsync("LogFSCreateDir", New Object() {PathName}, Me.LogFSCreateDirOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSCreateDirOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSCreateDirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSCreateDirCompleted(Me, New LogFSCreateDirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSCreateFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function LogFSCreateFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal PathName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Same request and reply shape as LogFSCreateDir: one nullable PathName in; retval,
            ' ErrClass and ErrNum out, in that order.
            Dim results() As Object = Me.Invoke("LogFSCreateFile", New Object() {PathName})
            ErrClass = CType(results(1), UInteger)
            ErrNum = CType(results(2), UInteger)
            Return CType(results(0), UShort)
        End Function

        Public Overloads Sub LogFSCreateFileAsync(ByVal PathName As String)
            Me.LogFSCreateFileAsync(PathName, Nothing)
        End Sub

        Public Overloads Sub LogFSCreateFileAsync(ByVal PathName As String, ByVal userState As Object)
            If (Me.LogFSCreateFileOperationCompleted Is Nothing) Then
                Me.LogFSCreateFileOperationCompleted = AddressOf Me.OnLogFSCreateFileOperationCompleted
            End If
            ' Sends only PathName, with its own cached delegate, so completions of file and
            ' directory creation go to separate events.
            Me.InvokeAsync("LogFSCreateFile", New Object() {PathName}, Me.LogFSCreateFileOperationCompleted, userState)
        End Sub

        Private Sub OnLogFSCreateFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSCreateFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the three-slot layout of the blocking LogFSCreateFile, and Error
                ' must be checked before any slot is read.
                RaiseEvent LogFSCreateFileCompleted(Me, New LogFSCreateFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
