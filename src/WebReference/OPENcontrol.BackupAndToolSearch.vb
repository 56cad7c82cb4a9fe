' A SOAP client proxy class that forwards each call to a remote OPENcontrol service. Its
' operations read and write pocket table records, save and restore tables and backup memory,
' search for tools in a magazine, and load a tool. Each operation comes in a blocking form, which
' calls Invoke and unpacks the returned object array into the return value and ByRef outputs. Each
' also has an event-based form, which calls InvokeAsync with a completion delegate that is created
' lazily and cached in a per-operation field. That delegate raises a Completed event carrying the
' same result array.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetPocketTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPocketTabRecordII(ByVal MagazineNum As UShort, ByVal RecordNum As UInteger, ByRef RecordBuff As POCKETTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Invoke finds this method's SOAP metadata by the name string and sends only the
            ' objects in the array, in order, as the request's child elements. RecordBuff is not
            ' in the array, so whatever the caller passes in is never sent and is simply
            ' overwritten below.
            Dim results() As Object = Me.Invoke("GetPocketTabRecordII", New Object() {MagazineNum, RecordNum})
            ' The result array holds the return value at index 0, then each output in signature
            ' order: RecordBuff at 1, ErrClass at 2 and ErrNum at 3, so four entries. If an output
            ' is added or reordered in the signature, every index after it must shift to match.
            RecordBuff = CType(results(1),POCKETTABLEII)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The status comes from the "retval" element. If that slot came back as Nothing, CType
            ' to UShort yields 0 rather than throwing.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPocketTabRecordIIAsync(ByVal MagazineNum As UShort, ByVal RecordNum As UInteger)
            ' This convenience overload passes Nothing as userState, so a handler cannot use the
            ' state to tell overlapping calls apart.
            Me.GetPocketTabRecordIIAsync(MagazineNum, RecordNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPocketTabRecordIIAsync(ByVal MagazineNum As UShort, ByVal RecordNum As UInteger, ByVal userState As Object)
            ' The delegate is created on the first async call only and then reused for every later
            ' call on this instance, so repeated calls allocate no new callback.
            If (Me.GetPocketTabRecordIIOperationCompleted Is Nothing) Then
                Me.GetPocketTabRecordIIOperationCompleted = AddressOf Me.OnGetPocketTabRecordIIOperationCompleted
            End If
            ' InvokeAsync returns at once with the same input array as the blocking form, and the
            ' outcome arrives later through the cached delegate. Outputs are never written back to
            ' caller variables here; they reach handlers only through the event arguments.
            Me.InvokeAsync("GetPocketTabRecordII", New Object() {MagazineNum, RecordNum}, Me.GetPocketTabRecordIIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument arrives typed as Object and is always cast to InvokeCompletedEventArgs. It
        ''' carries the raw result array, any exception, the cancel flag and the caller's state.
        ''' </summary>
        Private Sub OnGetPocketTabRecordIIOperationCompleted(ByVal arg As Object)
            ' This tests the event's hidden backing delegate. When no handler is attached, the
            ' finished call's results and any error are dropped without notice.
            If (Not (Me.GetPocketTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array has the same layout as in the blocking form, with the status
                ' at 0 and the record at 1. The event-args type is expected to read those slots.
                RaiseEvent GetPocketTabRecordIICompleted(Me, New GetPocketTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SetPocketTabRecordII-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetPocketTabRecordII(ByVal MagazineNum As UShort, ByVal RecordNum As UInteger, ByVal RecordBuff As POCKETTABLEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Here the record travels in the request, the reverse of the read operation, so the
            ' array has three inputs and the record does not come back.
            Dim results() As Object = Me.Invoke("SetPocketTabRecordII", New Object() {MagazineNum, RecordNum, RecordBuff})
            ' Because no record is returned, ErrClass sits at index 1 and ErrNum at 2. That is one
            ' slot earlier than in GetPocketTabRecordII, so the two unpacking blocks are not
            ' interchangeable.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' As with every operation here, the UShort status and the ErrClass/ErrNum pair are the
            ' only failure signals a caller gets. Transport or SOAP faults surface as exceptions
            ' from Invoke instead.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetPocketTabRecordIIAsync(ByVal MagazineNum As UShort, ByVal RecordNum As UInteger, ByVal RecordBuff As POCKETTABLEII)
            ' The state defaults to Nothing. The record object is passed on unchanged to the full
            ' overload.
            Me.SetPocketTabRecordIIAsync(MagazineNum, RecordNum, RecordBuff, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetPocketTabRecordIIAsync(ByVal MagazineNum As UShort, ByVal RecordNum As UInteger, ByVal RecordBuff As POCKETTABLEII, ByVal userState As Object)
            ' Each operation keeps its own cached delegate field, so setting this one does not
            ' affect the read operation's callback.
            If (Me.SetPocketTabRecordIIOperationCompleted Is Nothing) Then
                Me.SetPocketTabRecordIIOperationCompleted = AddressOf Me.OnSetPocketTabRecordIIOperationCompleted
            End If
            ' The record is serialized when the request is sent, not at this call. Changes the
            ' caller makes to it before the request goes out may therefore be included.
            Me.InvokeAsync("SetPocketTabRecordII", New Object() {MagazineNum, RecordNum, RecordBuff}, Me.SetPocketTabRecordIIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion path mirrors the read operation's, but it builds
        ''' SetPocketTabRecordIICompletedEventArgs.
        ''' </summary>
        Private Sub OnSetPocketTabRecordIIOperationCompleted(ByVal arg As Object)
            ' With no subscribers the completion is ignored.
            If (Not (Me.SetPocketTabRecordIICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result array here has three entries (status, ErrClass, ErrNum), matching the
                ' blocking form's indexes.
                RaiseEvent SetPocketTabRecordIICompleted(Me, New SetPocketTabRecordIICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SaveTables-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveTables(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal LocalDir As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' LocalDir is marked IsNullable, so passing Nothing sends an element flagged as
            ' xsi:nil instead of leaving the element out. The service therefore always sees the
            ' parameter.
            Dim results() As Object = Me.Invoke("SaveTables", New Object() {LocalDir})
            ' The result array is status, ErrClass, ErrNum. There are no other outputs, so the
            ' status and the error pair are all that come back.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveTablesAsync(ByVal LocalDir As String)
            ' The state is omitted and forwarded as Nothing.
            Me.SaveTablesAsync(LocalDir, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveTablesAsync(ByVal LocalDir As String, ByVal userState As Object)
            ' The delegate is cached on first use, as in the other operations.
            If (Me.SaveTablesOperationCompleted Is Nothing) Then
                Me.SaveTablesOperationCompleted = AddressOf Me.OnSaveTablesOperationCompleted
            End If
            ' The directory string is sent as given, with no local check on its form or existence.
            ' Any problem with it shows up only in the returned status or error numbers.
            Me.InvokeAsync("SaveTables", New Object() {LocalDir}, Me.SaveTablesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion handler feeds SaveTablesCompleted from the raw invocation results.
        ''' </summary>
        Private Sub OnSaveTablesOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a handler, so errors from an unobserved save go unseen.
            If (Not (Me.SaveTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, cancel flag and user state are copied straight through from the
                ' invocation arguments.
                RaiseEvent SaveTablesCompleted(Me, New SaveTablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="RestoreSingleTable-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RestoreSingleTable(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal LocalDir As String, ByVal TableType As TABLETYPEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The order in the array must match the declared input order, directory first and
            ' table type second. A swap would put each value under the wrong request element.
            Dim results() As Object = Me.Invoke("RestoreSingleTable", New Object() {LocalDir, TableType})
            ' This has the same three-slot result layout as SaveTables, since a restore returns
            ' only the status and the error pair.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RestoreSingleTableAsync(ByVal LocalDir As String, ByVal TableType As TABLETYPEII)
            ' The two-argument overload forwards to the full one with a Nothing state.
            Me.RestoreSingleTableAsync(LocalDir, TableType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RestoreSingleTableAsync(ByVal LocalDir As String, ByVal TableType As TABLETYPEII, ByVal userState As Object)
            ' The restore callback is created once per instance and cached.
            If (Me.RestoreSingleTableOperationCompleted Is Nothing) Then
                Me.RestoreSingleTableOperationCompleted = AddressOf Me.OnRestoreSingleTableOperationCompleted
            End If
            ' The inputs sent are identical to the blocking form's, so both paths issue the same
            ' request.
            Me.InvokeAsync("RestoreSingleTable", New Object() {LocalDir, TableType}, Me.RestoreSingleTableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises RestoreSingleTableCompleted only when someone is listening.
        ''' </summary>
        Private Sub OnRestoreSingleTableOperationCompleted(ByVal arg As Object)
            If (Not (Me.RestoreSingleTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapped Results follow the blocking layout: status at 0, ErrClass at 1,
                ' ErrNum at 2.
                RaiseEvent RestoreSingleTableCompleted(Me, New RestoreSingleTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SaveSingleTable-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveSingleTable(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal LocalDir As String, ByVal TableType As TABLETYPEII, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The signature is the same as RestoreSingleTable's, and only the operation name
            ' string differs. That string selects both the request element and the "-R" response
            ' element declared in the attribute above, so a wrong name sends the other operation.
            Dim results() As Object = Me.Invoke("SaveSingleTable", New Object() {LocalDir, TableType})
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' The status is read from index 0 as in every other operation.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveSingleTableAsync(ByVal LocalDir As String, ByVal TableType As TABLETYPEII)
            ' State defaults to Nothing.
            Me.SaveSingleTableAsync(LocalDir, TableType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveSingleTableAsync(ByVal LocalDir As String, ByVal TableType As TABLETYPEII, ByVal userState As Object)
            ' This operation has its own cached delegate, separate from the restore delegate, even
            ' though their shapes match.
            If (Me.SaveSingleTableOperationCompleted Is Nothing) Then
                Me.SaveSingleTableOperationCompleted = AddressOf Me.OnSaveSingleTableOperationCompleted
            End If
            ' The async request carries the same two inputs as the blocking call.
            Me.InvokeAsync("SaveSingleTable", New Object() {LocalDir, TableType}, Me.SaveSingleTableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion handler is for the single-table save.
        ''' </summary>
        Private Sub OnSaveSingleTableOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveSingleTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results are passed on untouched. The event args decide how to expose them.
                RaiseEvent SaveSingleTableCompleted(Me, New SaveSingleTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="SaveBackupMemory-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveBackupMemory(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal FileName As String, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' FileName is the only input. Being nullable, Nothing is still sent as a nil element.
            Dim results() As Object = Me.Invoke("SaveBackupMemory", New Object() {FileName})
            ' The outputs are the error pair only, at indexes 1 and 2.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveBackupMemoryAsync(ByVal FileName As String)
            ' This forwards with a Nothing state.
            Me.SaveBackupMemoryAsync(FileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveBackupMemoryAsync(ByVal FileName As String, ByVal userState As Object)
            ' The delegate for the backup save is lazily created and then reused.
            If (Me.SaveBackupMemoryOperationCompleted Is Nothing) Then
                Me.SaveBackupMemoryOperationCompleted = AddressOf Me.OnSaveBackupMemoryOperationCompleted
            End If
            ' The file name goes to the service as a plain string, with no path handling done
            ' here.
            Me.InvokeAsync("SaveBackupMemory", New Object() {FileName}, Me.SaveBackupMemoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises SaveBackupMemoryCompleted when subscribed.
        ''' </summary>
        Private Sub OnSaveBackupMemoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveBackupMemoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is status, ErrClass, ErrNum, the same as the blocking form.
                RaiseEvent SaveBackupMemoryCompleted(Me, New SaveBackupMemoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="RestoreBackupMemory-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RestoreBackupMemory(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal FileName As String, ByVal RestoreMask As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' RestoreMask travels as an unsigned 32-bit value, sent exactly as given. Whatever
            ' bits it carries are read only by the service.
            Dim results() As Object = Me.Invoke("RestoreBackupMemory", New Object() {FileName, RestoreMask})
            ' Even with the extra input, the outputs stay at the same indexes as SaveBackupMemory,
            ' because inputs never appear in the result array.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RestoreBackupMemoryAsync(ByVal FileName As String, ByVal RestoreMask As UInteger)
            ' The mask is forwarded unchanged and the state defaults to Nothing.
            Me.RestoreBackupMemoryAsync(FileName, RestoreMask, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RestoreBackupMemoryAsync(ByVal FileName As String, ByVal RestoreMask As UInteger, ByVal userState As Object)
            ' This caches the restore-backup callback on first use.
            If (Me.RestoreBackupMemoryOperationCompleted Is Nothing) Then
                Me.RestoreBackupMemoryOperationCompleted = AddressOf Me.OnRestoreBackupMemoryOperationCompleted
            End If
            ' The file name and mask are sent in declared order.
            Me.InvokeAsync("RestoreBackupMemory", New Object() {FileName, RestoreMask}, Me.RestoreBackupMemoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion handler is for the backup restore.
        ''' </summary>
        Private Sub OnRestoreBackupMemoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.RestoreBackupMemoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The invocation outcome is repackaged into RestoreBackupMemoryCompletedEventArgs.
                RaiseEvent RestoreBackupMemoryCompleted(Me, New RestoreBackupMemoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ToolSearch-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToolSearch(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ToolCode As String, ByVal Magazine As Short, ByRef ToolIndex As Short, ByRef Pocket As Short, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The request carries ToolCode and Magazine only. ToolIndex and Pocket are ByRef but
            ' not sent, so their incoming values are ignored.
            Dim results() As Object = Me.Invoke("ToolSearch", New Object() {ToolCode, Magazine})
            ' There are five result slots: status 0, ToolIndex 1, Pocket 2, ErrClass 3, ErrNum 4.
            ' For example, a reply of {0, 7, 12, 0, 0} sets ToolIndex to 7 and Pocket to 12, and
            ' the method returns 0.
            ToolIndex = CType(results(1),Short)
            Pocket = CType(results(2),Short)
            ' The error pair sits two slots later than in the table operations because the two
            ' search outputs come first.
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ToolSearchAsync(ByVal ToolCode As String, ByVal Magazine As Short)
            ' This forwards with no state.
            Me.ToolSearchAsync(ToolCode, Magazine, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ToolSearchAsync(ByVal ToolCode As String, ByVal Magazine As Short, ByVal userState As Object)
            ' The search callback is created lazily and cached for reuse.
            If (Me.ToolSearchOperationCompleted Is Nothing) Then
                Me.ToolSearchOperationCompleted = AddressOf Me.OnToolSearchOperationCompleted
            End If
            ' Callers of the async form get ToolIndex and Pocket only from the event arguments,
            ' never through variables.
            Me.InvokeAsync("ToolSearch", New Object() {ToolCode, Magazine}, Me.ToolSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises ToolSearchCompleted if handlers exist.
        ''' </summary>
        Private Sub OnToolSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ToolSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The five-slot result array is passed on as received.
                RaiseEvent ToolSearchCompleted(Me, New ToolSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ToolSearchLife-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToolSearchLife(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ToolCode As String, ByVal Magazine As Short, ByVal LifeVal As Double, ByRef ToolIndex As Short, ByRef Pocket As Short, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' LifeVal is a Double sent as the third request element. The output layout is the same
            ' five slots as ToolSearch.
            Dim results() As Object = Me.Invoke("ToolSearchLife", New Object() {ToolCode, Magazine, LifeVal})
            ' ToolIndex and Pocket are unpacked from slots 1 and 2, exactly as in the plain
            ' search.
            ToolIndex = CType(results(1),Short)
            Pocket = CType(results(2),Short)
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ToolSearchLifeAsync(ByVal ToolCode As String, ByVal Magazine As Short, ByVal LifeVal As Double)
            ' The three search inputs are forwarded with a Nothing state.
            Me.ToolSearchLifeAsync(ToolCode, Magazine, LifeVal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ToolSearchLifeAsync(ByVal ToolCode As String, ByVal Magazine As Short, ByVal LifeVal As Double, ByVal userState As Object)
            ' This operation has its own lazily cached delegate.
            If (Me.ToolSearchLifeOperationCompleted Is Nothing) Then
                Me.ToolSearchLifeOperationCompleted = AddressOf Me.OnToolSearchLifeOperationCompleted
            End If
            ' The input order is code, magazine, life, matching the blocking form.
            Me.InvokeAsync("ToolSearchLife", New Object() {ToolCode, Magazine, LifeVal}, Me.ToolSearchLifeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion handler is for the life-aware search.
        ''' </summary>
        Private Sub OnToolSearchLifeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ToolSearchLifeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results are repackaged for ToolSearchLifeCompleted.
                RaiseEvent ToolSearchLifeCompleted(Me, New ToolSearchLifeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ToolSearchDir-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToolSearchDir(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ToolCode As String, ByVal Magazine As Short, ByVal StartPocket As Short, ByVal Direction As Short, ByRef ToolIndex As Short, ByRef Pocket As Short, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' There are four inputs in the order code, magazine, start pocket, direction. Both
            ' shorts are sent as given, with no range check on this side.
            Dim results() As Object = Me.Invoke("ToolSearchDir", New Object() {ToolCode, Magazine, StartPocket, Direction})
            ' Results use the same five-slot layout, so the found pocket lands in slot 2
            ' regardless of StartPocket.
            ToolIndex = CType(results(1),Short)
            Pocket = CType(results(2),Short)
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ToolSearchDirAsync(ByVal ToolCode As String, ByVal Magazine As Short, ByVal StartPocket As Short, ByVal Direction As Short)
            ' The state defaults to Nothing.
            Me.ToolSearchDirAsync(ToolCode, Magazine, StartPocket, Direction, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ToolSearchDirAsync(ByVal ToolCode As String, ByVal Magazine As Short, ByVal StartPocket As Short, ByVal Direction As Short, ByVal userState As Object)
            ' The directional search keeps its own cached callback.
            If (Me.ToolSearchDirOperationCompleted Is Nothing) Then
                Me.ToolSearchDirOperationCompleted = AddressOf Me.OnToolSearchDirOperationCompleted
            End If
            ' The async form sends the same four values in the same order.
            Me.InvokeAsync("ToolSearchDir", New Object() {ToolCode, Magazine, StartPocket, Direction}, Me.ToolSearchDirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises ToolSearchDirCompleted only with subscribers.
        ''' </summary>
        Private Sub OnToolSearchDirOperationCompleted(ByVal arg As Object)
            If (Not (Me.ToolSearchDirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The outcome is wrapped in ToolSearchDirCompletedEventArgs.
                RaiseEvent ToolSearchDirCompleted(Me, New ToolSearchDirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ToolSearchLifeDir-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToolSearchLifeDir(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ToolCode As String, ByVal Magazine As Short, ByVal LifeVal As Double, ByVal StartPocket As Short, ByRef ToolIndex As Short, ByRef Pocket As Short, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' LifeVal comes before StartPocket here, unlike ToolSearchDir, and no direction is
            ' sent. The array must keep this order to match the request elements.
            Dim results() As Object = Me.Invoke("ToolSearchLifeDir", New Object() {ToolCode, Magazine, LifeVal, StartPocket})
            ' The output slots are the same as the other searches: index 1, pocket 2, then the
            ' error pair.
            ToolIndex = CType(results(1),Short)
            Pocket = CType(results(2),Short)
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ToolSearchLifeDirAsync(ByVal ToolCode As String, ByVal Magazine As Short, ByVal LifeVal As Double, ByVal StartPocket As Short)
            ' This forwards the four inputs with a Nothing state.
            Me.ToolSearchLifeDirAsync(ToolCode, Magazine, LifeVal, StartPocket, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ToolSearchLifeDirAsync(ByVal ToolCode As String, ByVal Magazine As Short, ByVal LifeVal As Double, ByVal StartPocket As Short, ByVal userState As Object)
            ' The delegate is cached on first use.
            If (Me.ToolSearchLifeDirOperationCompleted Is Nothing) Then
                Me.ToolSearchLifeDirOperationCompleted = AddressOf Me.OnToolSearchLifeDirOperationCompleted
            End If
            ' The order here must mirror the blocking call, with life before start pocket.
            Me.InvokeAsync("ToolSearchLifeDir", New Object() {ToolCode, Magazine, LifeVal, StartPocket}, Me.ToolSearchLifeDirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This completion handler is for the life-and-direction search.
        ''' </summary>
        Private Sub OnToolSearchLifeDirOperationCompleted(ByVal arg As Object)
            If (Not (Me.ToolSearchLifeDirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result array reaches handlers unchanged.
                RaiseEvent ToolSearchLifeDirCompleted(Me, New ToolSearchLifeDirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ToolSameFamily-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToolSameFamily(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ToolCode As String, ByVal Magazine As Short, ByRef ToolInMaga As Short, ByRef ToolsOutMaga As Short, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' The two outputs here are counts or indexes named ToolInMaga and ToolsOutMaga, in
            ' slots 1 and 2. They are unpacked the same way as the search outputs.
            Dim results() As Object = Me.Invoke("ToolSameFamily", New Object() {ToolCode, Magazine})
            ' Unlike the searches, slots 1 and 2 mean in-magazine and out-of-magazine values, so
            ' the search unpacking cannot be reused here as is.
            ToolInMaga = CType(results(1),Short)
            ToolsOutMaga = CType(results(2),Short)
            ErrClass = CType(results(3),UInteger)
            ErrNum = CType(results(4),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ToolSameFamilyAsync(ByVal ToolCode As String, ByVal Magazine As Short)
            ' This forwards with no state.
            Me.ToolSameFamilyAsync(ToolCode, Magazine, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ToolSameFamilyAsync(ByVal ToolCode As String, ByVal Magazine As Short, ByVal userState As Object)
            ' The family query's callback is created once and cached.
            If (Me.ToolSameFamilyOperationCompleted Is Nothing) Then
                Me.ToolSameFamilyOperationCompleted = AddressOf Me.OnToolSameFamilyOperationCompleted
            End If
            ' The code and magazine are sent in that order.
            Me.InvokeAsync("ToolSameFamily", New Object() {ToolCode, Magazine}, Me.ToolSameFamilyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This raises ToolSameFamilyCompleted if handled.
        ''' </summary>
        Private Sub OnToolSameFamilyOperationCompleted(ByVal arg As Object)
            If (Not (Me.ToolSameFamilyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The five-slot results are wrapped for the family query.
                RaiseEvent ToolSameFamilyCompleted(Me, New ToolSameFamilyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ToolLoad-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ToolLoad(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal Pocket As Short, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' All three inputs are shorts in the order index, magazine, pocket. They may come from
            ' a prior search's ToolIndex and Pocket outputs, and only the status and the error
            ' pair come back.
            Dim results() As Object = Me.Invoke("ToolLoad", New Object() {ToolIndex, Magazine, Pocket})
            ' With no data outputs, the error pair occupies slots 1 and 2.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ToolLoadAsync(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal Pocket As Short)
            ' State defaults to Nothing.
            Me.ToolLoadAsync(ToolIndex, Magazine, Pocket, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ToolLoadAsync(ByVal ToolIndex As Short, ByVal Magazine As Short, ByVal Pocket As Short, ByVal userState As Object)
            ' The load callback is cached on first use, like the others.
            If (Me.ToolLoadOperationCompleted Is Nothing) Then
                Me.ToolLoadOperationCompleted = AddressOf Me.OnToolLoadOperationCompleted
            End If
            ' The async load sends the same three values as the blocking form, and its outcome
            ' goes to the cached callback.
            Me.InvokeAsync("ToolLoad", New Object() {ToolIndex, Magazine, Pocket}, Me.ToolLoadOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
