' Client-side SOAP proxy methods that send file-system requests (size, attributes, directory
' search, remove, rename, copy, info, open) to a service in the urn:OPENcontrol namespace and
' unpack the replies. Each operation comes as a blocking function built on Invoke, plus an
' event-based pair built on InvokeAsync, a private callback and a Completed event. Each reply
' array puts the UShort retval at index 0, then the out values in parameter order, and ends with
' ErrClass and ErrNum. The Finder value returned by LogFSFindFirst is what LogFSFindNext and
' LogFSFindClose take, so a directory search starts with LogFSFindFirst.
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
        ''' Document/literal wrapped binding with an empty SOAPAction: the reply is read from the
        ''' element named by ResponseElementName, which carries a -R suffix. IsNullable:=true on a
        ''' string input makes a Nothing argument go out as an xsi:nil element instead of being left
        ''' out, and the UShort result is read from the element named retval.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSGetFileSize-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSGetFileSize(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByRef Size As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only PathName goes into the request; whatever the caller holds in Size, ErrClass and
            ' ErrNum is never sent. Invoke blocks until the reply arrives and throws on a SOAP
            ' fault or transport error, and then none of the ByRef outputs is assigned. The string
            ' must equal this function's name, because the base class finds the call's SOAP
            ' metadata by it.
            Dim results() As Object = Me.Invoke("LogFSGetFileSize", New Object() {PathName})
            ' The reply array here is {retval, Size, ErrClass, ErrNum}, so Size is read from index
            ' 1. CType unboxes each entry, and a Nothing entry converts to 0.
            Size = CType(results(1),UInteger)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The retval is returned after all ByRef outputs are set. This proxy passes it,
            ' ErrClass and ErrNum through unchanged and does not interpret any of them.
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so the Completed handler sees
        ''' UserState as Nothing and cannot use it to tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub LogFSGetFileSizeAsync(ByVal PathName As String)
            Me.LogFSGetFileSizeAsync(PathName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async overloads take only the request inputs. The outputs come back through
        ''' LogFSGetFileSizeCompleted instead of through ByRef parameters.
        ''' </summary>
        Public Overloads Sub LogFSGetFileSizeAsync(ByVal PathName As String, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, so later async
            ' calls of this operation reuse the same delegate instead of allocating a new one.
            If (Me.LogFSGetFileSizeOperationCompleted Is Nothing) Then
                Me.LogFSGetFileSizeOperationCompleted = AddressOf Me.OnLogFSGetFileSizeOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives, the base class calls the stored
            ' delegate with an InvokeCompletedEventArgs. Under the event-based async pattern, that
            ' call runs on the synchronization context captured here, such as a UI thread when one
            ' is present.
            Me.InvokeAsync("LogFSGetFileSize", New Object() {PathName}, Me.LogFSGetFileSizeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the raw completion callback to the typed LogFSGetFileSizeCompleted event. The
        ''' arg it receives is the InvokeCompletedEventArgs supplied by the base class.
        ''' </summary>
        Private Sub OnLogFSGetFileSizeOperationCompleted(ByVal arg As Object)
            ' LogFSGetFileSizeCompletedEvent is the backing field Visual Basic generates for the
            ' event. When no handler is attached, the reply, including any error, is dropped
            ' without building event args.
            If (Not (Me.LogFSGetFileSizeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the same layout as the blocking call: index 0 is retval, then
                ' Size, ErrClass and ErrNum. Error and Cancelled are passed through so a handler
                ' can check them before reading results.
                RaiseEvent LogFSGetFileSizeCompleted(Me, New LogFSGetFileSizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSGetFileAttrib-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSGetFileAttrib(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByRef Attrib As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Works the same way as LogFSGetFileSize: only PathName is sent, and the reply is
            ' {retval, Attrib, ErrClass, ErrNum}, so Attrib comes from index 1.
            Dim results() As Object = Me.Invoke("LogFSGetFileAttrib", New Object() {PathName})
            Attrib = CType(results(1),UInteger)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so completions from this overload carry no caller tag.
        ''' </summary>
        Public Overloads Sub LogFSGetFileAttribAsync(ByVal PathName As String)
            Me.LogFSGetFileAttribAsync(PathName, Nothing)
        End Sub
        
        Public Overloads Sub LogFSGetFileAttribAsync(ByVal PathName As String, ByVal userState As Object)
            ' The delegate is created lazily, as for the other operations, and is shared by every
            ' later LogFSGetFileAttribAsync call on this instance.
            If (Me.LogFSGetFileAttribOperationCompleted Is Nothing) Then
                Me.LogFSGetFileAttribOperationCompleted = AddressOf Me.OnLogFSGetFileAttribOperationCompleted
            End If
            Me.InvokeAsync("LogFSGetFileAttrib", New Object() {PathName}, Me.LogFSGetFileAttribOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSGetFileAttribOperationCompleted(ByVal arg As Object)
            ' Skips building LogFSGetFileAttribCompletedEventArgs when no handler is attached to
            ' LogFSGetFileAttribCompleted.
            If (Not (Me.LogFSGetFileAttribCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSGetFileAttribCompleted(Me, New LogFSGetFileAttribCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSSetFileAttrib-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSSetFileAttrib(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByVal Attrib As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Attrib is an input here and is sent after PathName. With no value output besides the
            ' error pair, the reply shrinks to {retval, ErrClass, ErrNum}, so each index is one
            ' lower than in LogFSGetFileAttrib.
            Dim results() As Object = Me.Invoke("LogFSSetFileAttrib", New Object() {PathName, Attrib})
            ' ErrClass sits at index 1 here, not 2. Copying the getter's index pattern would read
            ' the wrong element or run past the three-entry array.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' The async form takes the same two inputs as the blocking call. There is nothing to
        ''' return through parameters except what arrives in the Completed event.
        ''' </summary>
        Public Overloads Sub LogFSSetFileAttribAsync(ByVal PathName As String, ByVal Attrib As UInteger)
            Me.LogFSSetFileAttribAsync(PathName, Attrib, Nothing)
        End Sub
        
        Public Overloads Sub LogFSSetFileAttribAsync(ByVal PathName As String, ByVal Attrib As UInteger, ByVal userState As Object)
            If (Me.LogFSSetFileAttribOperationCompleted Is Nothing) Then
                Me.LogFSSetFileAttribOperationCompleted = AddressOf Me.OnLogFSSetFileAttribOperationCompleted
            End If
            ' The argument array must list PathName and then Attrib, in the blocking method's
            ' parameter order, because the base class maps array positions onto that method's
            ' parameters when it serializes.
            Me.InvokeAsync("LogFSSetFileAttrib", New Object() {PathName, Attrib}, Me.LogFSSetFileAttribOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSSetFileAttribOperationCompleted(ByVal arg As Object)
            ' No event args object is built unless LogFSSetFileAttribCompleted has a handler.
            If (Not (Me.LogFSSetFileAttribCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSSetFileAttribCompleted(Me, New LogFSSetFileAttribCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSChangeFileAttrib-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSChangeFileAttrib(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByVal Add As UInteger, ByVal Remove As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Add and Remove are sent as two separate unsigned elements, in that order after
            ' PathName. This proxy does not combine them. The reply is {retval, ErrClass, ErrNum}.
            Dim results() As Object = Me.Invoke("LogFSChangeFileAttrib", New Object() {PathName, Add, Remove})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub LogFSChangeFileAttribAsync(ByVal PathName As String, ByVal Add As UInteger, ByVal Remove As UInteger)
            Me.LogFSChangeFileAttribAsync(PathName, Add, Remove, Nothing)
        End Sub
        
        ''' <summary>
        ''' Add and Remove keep their positions in the argument array. Swapping them would send each
        ''' value under the other's element name.
        ''' </summary>
        Public Overloads Sub LogFSChangeFileAttribAsync(ByVal PathName As String, ByVal Add As UInteger, ByVal Remove As UInteger, ByVal userState As Object)
            If (Me.LogFSChangeFileAttribOperationCompleted Is Nothing) Then
                Me.LogFSChangeFileAttribOperationCompleted = AddressOf Me.OnLogFSChangeFileAttribOperationCompleted
            End If
            Me.InvokeAsync("LogFSChangeFileAttrib", New Object() {PathName, Add, Remove}, Me.LogFSChangeFileAttribOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSChangeFileAttribOperationCompleted(ByVal arg As Object)
            ' Raises LogFSChangeFileAttribCompleted only when a handler is attached; otherwise the
            ' completion is discarded.
            If (Not (Me.LogFSChangeFileAttribCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSChangeFileAttribCompleted(Me, New LogFSChangeFileAttribCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The search input is the parameter named FileName, and it becomes the request element,
        ''' not PathName as in the other single-string operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSFindFirst-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSFindFirst(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal FileName As String, ByRef FindData As FILEFINDDATA, ByRef Finder As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only FileName is sent. The reply has five entries, {retval, FindData, Finder,
            ' ErrClass, ErrNum}, and index 1 is cast to FILEFINDDATA, so an entry of another type
            ' throws InvalidCastException.
            Dim results() As Object = Me.Invoke("LogFSFindFirst", New Object() {FileName})
            FindData = CType(results(1),FILEFINDDATA)
            ' Finder, at index 2, is the value to pass to LogFSFindNext and LogFSFindClose. This
            ' proxy keeps no copy of it, so the caller must hold on to it for the whole search.
            Finder = CType(results(2),UInteger)
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub LogFSFindFirstAsync(ByVal FileName As String)
            Me.LogFSFindFirstAsync(FileName, Nothing)
        End Sub
        
        ''' <summary>
        ''' In the async form, FindData and Finder reach the caller only inside
        ''' LogFSFindFirstCompletedEventArgs, so a LogFSFindNextAsync for this search can start only
        ''' after that event has fired.
        ''' </summary>
        Public Overloads Sub LogFSFindFirstAsync(ByVal FileName As String, ByVal userState As Object)
            If (Me.LogFSFindFirstOperationCompleted Is Nothing) Then
                Me.LogFSFindFirstOperationCompleted = AddressOf Me.OnLogFSFindFirstOperationCompleted
            End If
            Me.InvokeAsync("LogFSFindFirst", New Object() {FileName}, Me.LogFSFindFirstOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSFindFirstOperationCompleted(ByVal arg As Object)
            ' As for the other operations, no subscriber means the found record and the Finder
            ' value are lost for this call.
            If (Not (Me.LogFSFindFirstCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSFindFirstCompleted(Me, New LogFSFindFirstCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSFindNext-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSFindNext(ByVal Finder As UInteger, ByRef FindData As FILEFINDDATA, ByRef Found As Boolean, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only Finder is sent. The reply is {retval, FindData, Found, ErrClass, ErrNum}, so
            ' Found sits at index 2, between the record and the error pair.
            Dim results() As Object = Me.Invoke("LogFSFindNext", New Object() {Finder})
            FindData = CType(results(1),FILEFINDDATA)
            ' CType turns a Nothing entry into False, so a reply without a Found value reads as
            ' False.
            Found = CType(results(2),Boolean)
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing. Overlapping FindNext calls made through this overload
        ''' cannot be told apart in the Completed event.
        ''' </summary>
        Public Overloads Sub LogFSFindNextAsync(ByVal Finder As UInteger)
            Me.LogFSFindNextAsync(Finder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Every completion of this operation arrives on the one LogFSFindNextCompleted event. When
        ''' several calls are pending, passing a distinct userState is how a handler matches each
        ''' result to its request.
        ''' </summary>
        Public Overloads Sub LogFSFindNextAsync(ByVal Finder As UInteger, ByVal userState As Object)
            If (Me.LogFSFindNextOperationCompleted Is Nothing) Then
                Me.LogFSFindNextOperationCompleted = AddressOf Me.OnLogFSFindNextOperationCompleted
            End If
            Me.InvokeAsync("LogFSFindNext", New Object() {Finder}, Me.LogFSFindNextOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSFindNextOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSFindNextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSFindNextCompleted(Me, New LogFSFindNextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSFindClose-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSFindClose(ByVal Finder As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only Finder is sent, and the reply holds just {retval, ErrClass, ErrNum}.
            Dim results() As Object = Me.Invoke("LogFSFindClose", New Object() {Finder})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub LogFSFindCloseAsync(ByVal Finder As UInteger)
            Me.LogFSFindCloseAsync(Finder, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Finder value passed here is the one obtained from LogFSFindFirst or its Completed
        ''' event args.
        ''' </summary>
        Public Overloads Sub LogFSFindCloseAsync(ByVal Finder As UInteger, ByVal userState As Object)
            If (Me.LogFSFindCloseOperationCompleted Is Nothing) Then
                Me.LogFSFindCloseOperationCompleted = AddressOf Me.OnLogFSFindCloseOperationCompleted
            End If
            Me.InvokeAsync("LogFSFindClose", New Object() {Finder}, Me.LogFSFindCloseOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSFindCloseOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSFindCloseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSFindCloseCompleted(Me, New LogFSFindCloseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' PathName and FileName are separate nullable string elements, so either can be sent as
        ''' nil. This proxy sends them as given and does not join them into one path.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSRemoveFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSRemoveFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal FileName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The argument order PathName, FileName must match the parameter order. The reply is
            ' {retval, ErrClass, ErrNum}.
            Dim results() As Object = Me.Invoke("LogFSRemoveFile", New Object() {PathName, FileName})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub LogFSRemoveFileAsync(ByVal PathName As String, ByVal FileName As String)
            Me.LogFSRemoveFileAsync(PathName, FileName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The lazily created delegate is reused for every LogFSRemoveFileAsync call. The two
        ''' strings travel in the same order as in the blocking call.
        ''' </summary>
        Public Overloads Sub LogFSRemoveFileAsync(ByVal PathName As String, ByVal FileName As String, ByVal userState As Object)
            If (Me.LogFSRemoveFileOperationCompleted Is Nothing) Then
                Me.LogFSRemoveFileOperationCompleted = AddressOf Me.OnLogFSRemoveFileOperationCompleted
            End If
            Me.InvokeAsync("LogFSRemoveFile", New Object() {PathName, FileName}, Me.LogFSRemoveFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSRemoveFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSRemoveFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSRemoveFileCompleted(Me, New LogFSRemoveFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSRemoveDir-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSRemoveDir(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Only PathName is sent, and the reply is {retval, ErrClass, ErrNum}.
            Dim results() As Object = Me.Invoke("LogFSRemoveDir", New Object() {PathName})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub LogFSRemoveDirAsync(ByVal PathName As String)
            Me.LogFSRemoveDirAsync(PathName, Nothing)
        End Sub
        
        Public Overloads Sub LogFSRemoveDirAsync(ByVal PathName As String, ByVal userState As Object)
            If (Me.LogFSRemoveDirOperationCompleted Is Nothing) Then
                Me.LogFSRemoveDirOperationCompleted = AddressOf Me.OnLogFSRemoveDirOperationCompleted
            End If
            Me.InvokeAsync("LogFSRemoveDir", New Object() {PathName}, Me.LogFSRemoveDirOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSRemoveDirOperationCompleted(ByVal arg As Object)
            ' The completion is discarded when LogFSRemoveDirCompleted has no handler.
            If (Not (Me.LogFSRemoveDirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSRemoveDirCompleted(Me, New LogFSRemoveDirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSRename-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSRename(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal NewPathName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' PathName and NewPathName are sent in that order. Swapping them in this array would
            ' send each string under the other's element name.
            Dim results() As Object = Me.Invoke("LogFSRename", New Object() {PathName, NewPathName})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub LogFSRenameAsync(ByVal PathName As String, ByVal NewPathName As String)
            Me.LogFSRenameAsync(PathName, NewPathName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async argument array repeats the blocking call's order, PathName and then
        ''' NewPathName.
        ''' </summary>
        Public Overloads Sub LogFSRenameAsync(ByVal PathName As String, ByVal NewPathName As String, ByVal userState As Object)
            If (Me.LogFSRenameOperationCompleted Is Nothing) Then
                Me.LogFSRenameOperationCompleted = AddressOf Me.OnLogFSRenameOperationCompleted
            End If
            Me.InvokeAsync("LogFSRename", New Object() {PathName, NewPathName}, Me.LogFSRenameOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSRenameOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSRenameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSRenameCompleted(Me, New LogFSRenameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSCopyFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSCopyFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal NewPathName As String, ByVal FailIfExists As Boolean, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' FailIfExists travels as a Boolean element after the two strings. The reply is
            ' {retval, ErrClass, ErrNum}.
            Dim results() As Object = Me.Invoke("LogFSCopyFile", New Object() {PathName, NewPathName, FailIfExists})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub LogFSCopyFileAsync(ByVal PathName As String, ByVal NewPathName As String, ByVal FailIfExists As Boolean)
            Me.LogFSCopyFileAsync(PathName, NewPathName, FailIfExists, Nothing)
        End Sub
        
        ''' <summary>
        ''' All three inputs go into the argument array in parameter order, and the result comes
        ''' back only through LogFSCopyFileCompleted.
        ''' </summary>
        Public Overloads Sub LogFSCopyFileAsync(ByVal PathName As String, ByVal NewPathName As String, ByVal FailIfExists As Boolean, ByVal userState As Object)
            If (Me.LogFSCopyFileOperationCompleted Is Nothing) Then
                Me.LogFSCopyFileOperationCompleted = AddressOf Me.OnLogFSCopyFileOperationCompleted
            End If
            Me.InvokeAsync("LogFSCopyFile", New Object() {PathName, NewPathName, FailIfExists}, Me.LogFSCopyFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSCopyFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSCopyFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSCopyFileCompleted(Me, New LogFSCopyFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Buffer is serialized as an array wrapper whose children are named item. IsNullable:=true
        ''' on the array lets a nil wrapper come back as Nothing, while the items themselves may not
        ''' be nil.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSGetInfo-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSGetInfo(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByVal Selector As UInteger, ByVal ItemCounter As UShort, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByRef Buffer() As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Selector and ItemCounter are sent after PathName. Buffer's incoming contents are
            ' never sent; the array only comes back. The reply is {retval, Buffer, ErrClass,
            ' ErrNum}.
            Dim results() As Object = Me.Invoke("LogFSGetInfo", New Object() {PathName, Selector, ItemCounter})
            ' Buffer is replaced by the deserialized array rather than filled in, so any array the
            ' caller allocated beforehand is dropped. It is Nothing when the reply carries a nil
            ' array, and this proxy does not check its length against ItemCounter, so check it
            ' before indexing.
            Buffer = CType(results(1),UInteger())
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        Public Overloads Sub LogFSGetInfoAsync(ByVal PathName As String, ByVal Selector As UInteger, ByVal ItemCounter As UShort)
            Me.LogFSGetInfoAsync(PathName, Selector, ItemCounter, Nothing)
        End Sub
        
        ''' <summary>
        ''' In the async form, the returned array reaches the caller only inside
        ''' LogFSGetInfoCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub LogFSGetInfoAsync(ByVal PathName As String, ByVal Selector As UInteger, ByVal ItemCounter As UShort, ByVal userState As Object)
            If (Me.LogFSGetInfoOperationCompleted Is Nothing) Then
                Me.LogFSGetInfoOperationCompleted = AddressOf Me.OnLogFSGetInfoOperationCompleted
            End If
            Me.InvokeAsync("LogFSGetInfo", New Object() {PathName, Selector, ItemCounter}, Me.LogFSGetInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSGetInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSGetInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogFSGetInfoCompleted(Me, New LogFSGetInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' WriteMode and the two DOS date/time values are inputs. The date and time are raw UShort
        ''' values that this proxy sends unchanged, so any packing into that form is up to the
        ''' caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSOpenFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSOpenFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PathName As String, ByVal WriteMode As Boolean, ByVal DOSDateLastWrite As UShort, ByVal DOSTimeLastWrite As UShort, ByRef FileID As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Four inputs go out: PathName, WriteMode, DOSDateLastWrite and DOSTimeLastWrite. The
            ' reply is {retval, FileID, ErrClass, ErrNum}.
            Dim results() As Object = Me.Invoke("LogFSOpenFile", New Object() {PathName, WriteMode, DOSDateLastWrite, DOSTimeLastWrite})
            ' FileID is cast to UShort to match its declared type, unlike the UInteger error codes
            ' that follow it.
            FileID = CType(results(1),UShort)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so the opened file's FileID can be matched to its
        ''' request only by order or by other state the caller keeps.
        ''' </summary>
        Public Overloads Sub LogFSOpenFileAsync(ByVal PathName As String, ByVal WriteMode As Boolean, ByVal DOSDateLastWrite As UShort, ByVal DOSTimeLastWrite As UShort)
            Me.LogFSOpenFileAsync(PathName, WriteMode, DOSDateLastWrite, DOSTimeLastWrite, Nothing)
        End Sub
        
        Public Overloads Sub LogFSOpenFileAsync(ByVal PathName As String, ByVal WriteMode As Boolean, ByVal DOSDateLastWrite As UShort, ByVal DOSTimeLastWrite As UShort, ByVal userState As Object)
            If (Me.LogFSOpenFileOperationCompleted Is Nothing) Then
                Me.LogFSOpenFileOperationCompleted = AddressOf Me.OnLogFSOpenFileOperationCompleted
            End If
            ' The argument array keeps the four inputs in the blocking call's order, which the
            ' base class relies on when it serializes them.
            Me.InvokeAsync("LogFSOpenFile", New Object() {PathName, WriteMode, DOSDateLastWrite, DOSTimeLastWrite}, Me.LogFSOpenFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogFSOpenFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogFSOpenFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The FileID produced by the service reaches the caller only through
                ' LogFSOpenFileCompletedEventArgs, and only if LogFSOpenFileCompleted has a
                ' handler.
                RaiseEvent LogFSOpenFileCompleted(Me, New LogFSOpenFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
    End Class
    
End Namespace
