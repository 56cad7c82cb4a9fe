' Wraps the remote operations of the urn:OPENcontrol SOAP service as client methods, each offered
' as a blocking call and as an event-based asynchronous call. A blocking call hands its inputs to
' Invoke, which sends them as a wrapped, literal request and returns an object array: slot 0 holds
' the retval status and the following slots hold the output parameters in declaration order. The
' method then copies those slots back into its ByRef arguments. An asynchronous call creates its
' completion delegate on first use, keeps it in a per-operation field and starts InvokeAsync with
' it; that delegate later raises the matching Completed event with the results, error,
' cancellation flag and user state. Every operation returns ErrClass and ErrNum as its last two
' outputs.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LogFSCloseFile-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogFSCloseFile(ByRef FileID As UShort, ByVal Transaction As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' FileID goes both ways. Its current value is sent in the request, and the value in
            ' slot 1 of the reply overwrites it, so the caller's variable can change. If Invoke
            ' throws because of a fault or a transport failure, control leaves before any
            ' assignment below, and all ByRef arguments keep their old values.
            Dim results() As Object = Me.Invoke("LogFSCloseFile", New Object() {FileID, Transaction})
            FileID = CType(results(1),UShort)
            ' ErrClass and ErrNum are output only. Their incoming values are never put into the
            ' request; they are just overwritten from slots 2 and 3.
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' Slot 0 is the element named retval. It is returned as the UShort status, separate
            ' from the ErrClass/ErrNum pair.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LogFSCloseFileAsync(ByVal FileID As UShort, ByVal Transaction As UShort)
            ' Passes Nothing as the user state. A handler getting this completion sees UserState
            ' as Nothing and cannot tell it apart from other calls started through this overload.
            Me.LogFSCloseFileAsync(FileID, Transaction, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LogFSCloseFileAsync(ByVal FileID As UShort, ByVal Transaction As UShort, ByVal userState As Object)
            ' The completion delegate is built once, on the first asynchronous LogFSCloseFile
            ' call. Later calls on this proxy instance reuse it.
            If (Me.LogFSCloseFileOperationCompleted Is Nothing) Then
                Me.LogFSCloseFileOperationCompleted = AddressOf Me.OnLogFSCloseFileOperationCompleted
            End If
            ' Only FileID and Transaction are sent. This form has no ByRef parameters, so the
            ' FileID the service returns reaches the caller only through the results carried by
            ' the Completed event. InvokeAsync returns at once, and the completion is posted
            ' through the synchronization context that was current when the call started.
            Me.InvokeAsync("LogFSCloseFile", New Object() {FileID, Transaction}, Me.LogFSCloseFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base proxy calls this when the request finishes, including failed and cancelled
        ''' calls, and passes an InvokeCompletedEventArgs typed as Object.
        ''' </summary>
        Private Sub OnLogFSCloseFileOperationCompleted(ByVal arg As Object)
            ' The check on the event's backing field skips building event arguments when no
            ' handler is subscribed; the reply is then dropped.
            If (Not (Me.LogFSCloseFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results array unchanged. The event arguments therefore see the
                ' same slot layout as the blocking method: retval, FileID, ErrClass, ErrNum.
                RaiseEvent LogFSCloseFileCompleted(Me, New LogFSCloseFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetSysTick-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSysTick(ByRef SysTick As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' New Object(-1) {} is an empty argument array with upper bound -1, because GetSysTick
            ' takes no inputs. The request is an empty wrapper element.
            Dim results() As Object = Me.Invoke("GetSysTick", New Object(-1) {})
            ' SysTick arrives as a Double in slot 1. Its value before the call is never sent, so
            ' it does not affect the reply.
            SysTick = CType(results(1),Double)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSysTickAsync()
            ' Starts the call with no user state, so UserState in the completion is Nothing.
            Me.GetSysTickAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSysTickAsync(ByVal userState As Object)
            ' The delegate is created lazily and shared by every asynchronous GetSysTick call on
            ' this instance.
            If (Me.GetSysTickOperationCompleted Is Nothing) Then
                Me.GetSysTickOperationCompleted = AddressOf Me.OnGetSysTickOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking form. The tick value comes back
            ' only inside the results that the completion handler forwards.
            Me.InvokeAsync("GetSysTick", New Object(-1) {}, Me.GetSysTickOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSysTickOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completed call leaves no trace; its result is not stored
            ' anywhere on the proxy.
            If (Not (Me.GetSysTickCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array keeps the four-slot order retval, SysTick, ErrClass, ErrNum.
                RaiseEvent GetSysTickCompleted(Me, New GetSysTickCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetProcessConfNum-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProcessConfNum(ByRef ProcessConfNum As Byte, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Has the same shape as GetSysTick: no inputs and a four-slot reply. Here slot 1 is a
            ' Byte.
            Dim results() As Object = Me.Invoke("GetProcessConfNum", New Object(-1) {})
            ProcessConfNum = CType(results(1),Byte)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The retval status is returned separately from ErrClass and ErrNum, so the caller has
            ' both the status and the error pair to inspect.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProcessConfNumAsync()
            ' Passes Nothing as the user state.
            Me.GetProcessConfNumAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProcessConfNumAsync(ByVal userState As Object)
            ' The delegate is assigned once and reused for later calls.
            If (Me.GetProcessConfNumOperationCompleted Is Nothing) Then
                Me.GetProcessConfNumOperationCompleted = AddressOf Me.OnGetProcessConfNumOperationCompleted
            End If
            ' Takes no inputs. All output comes back through the Completed event.
            Me.InvokeAsync("GetProcessConfNum", New Object(-1) {}, Me.GetProcessConfNumOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProcessConfNumOperationCompleted(ByVal arg As Object)
            ' Builds the event arguments only when a handler is attached.
            If (Not (Me.GetProcessConfNumCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied from the base completion arguments
                ' without change.
                RaiseEvent GetProcessConfNumCompleted(Me, New GetProcessConfNumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="CheckHistory-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckHistory(  <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  ByRef ThisBootMsgCounter() As UInteger,   <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  ByRef AllBootMsgCounter() As UInteger,   <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  ByRef ThisBootID() As UInteger, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' CheckHistory takes no inputs but has six result slots: retval, three UInteger
            ' arrays, then ErrClass and ErrNum. The error pair is therefore at indices 4 and 5,
            ' not 2 and 3 as in the single-output operations.
            Dim results() As Object = Me.Invoke("CheckHistory", New Object(-1) {})
            ' The arrays are marked IsNullable, so a nil element in the reply is read as Nothing.
            ' Each of these three ByRef arrays can come back as Nothing rather than empty. Their
            ' lengths are not checked against one another here.
            ThisBootMsgCounter = CType(results(1),UInteger())
            AllBootMsgCounter = CType(results(2),UInteger())
            ThisBootID = CType(results(3),UInteger())
            ' Reading ErrClass from slot 2 here would hit an array instead of a number. The
            ' indices must follow the parameter order above.
            ErrClass = CType(results(4),UInteger)
            ErrNum = CType(results(5),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckHistoryAsync()
            ' Passes Nothing as the user state.
            Me.CheckHistoryAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckHistoryAsync(ByVal userState As Object)
            ' The delegate is created on first use and kept for later calls.
            If (Me.CheckHistoryOperationCompleted Is Nothing) Then
                Me.CheckHistoryOperationCompleted = AddressOf Me.OnCheckHistoryOperationCompleted
            End If
            ' Takes no inputs. The three arrays reach the caller only inside the forwarded
            ' results.
            Me.InvokeAsync("CheckHistory", New Object(-1) {}, Me.CheckHistoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckHistoryOperationCompleted(ByVal arg As Object)
            ' No event arguments are built when nothing is subscribed.
            If (Not (Me.CheckHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all six result slots in the order the blocking form reads them.
                RaiseEvent CheckHistoryCompleted(Me, New CheckHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadHistoryEmergMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadHistoryEmergMsg(ByVal ReadMode As Integer, ByVal RecNum As UInteger, ByRef Data As MSGEMERGENCY, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' ReadMode and RecNum are sent in that order as the two request children. Invoke
            ' matches array entries to the wrapped request elements by position, so swapping them
            ' would send each value under the other's element name.
            Dim results() As Object = Me.Invoke("ReadHistoryEmergMsg", New Object() {ReadMode, RecNum})
            ' The MSGEMERGENCY record in slot 1 replaces whatever Data referred to before. The
            ' incoming Data is never sent.
            Data = CType(results(1),MSGEMERGENCY)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The retval status comes back together with the ErrClass/ErrNum pair.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadHistoryEmergMsgAsync(ByVal ReadMode As Integer, ByVal RecNum As UInteger)
            ' Passes Nothing as the user state.
            Me.ReadHistoryEmergMsgAsync(ReadMode, RecNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadHistoryEmergMsgAsync(ByVal ReadMode As Integer, ByVal RecNum As UInteger, ByVal userState As Object)
            ' The delegate is created once per proxy instance.
            If (Me.ReadHistoryEmergMsgOperationCompleted Is Nothing) Then
                Me.ReadHistoryEmergMsgOperationCompleted = AddressOf Me.OnReadHistoryEmergMsgOperationCompleted
            End If
            ' Sends the same two inputs, in the same order, as the blocking form.
            Me.InvokeAsync("ReadHistoryEmergMsg", New Object() {ReadMode, RecNum}, Me.ReadHistoryEmergMsgOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadHistoryEmergMsgOperationCompleted(ByVal arg As Object)
            ' The completion is ignored when no handler is attached.
            If (Not (Me.ReadHistoryEmergMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results keep the layout retval, Data, ErrClass, ErrNum.
                RaiseEvent ReadHistoryEmergMsgCompleted(Me, New ReadHistoryEmergMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadHistoryErrorMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadHistoryErrorMsg(ByVal ReadMode As Integer, ByVal RecNum As UInteger, ByRef Data As MSGERROR, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Follows ReadHistoryEmergMsg, with MSGERROR as the record type. ReadMode and RecNum
            ' are passed through without any range check on this side, so any limit on them is
            ' applied only by the service.
            Dim results() As Object = Me.Invoke("ReadHistoryErrorMsg", New Object() {ReadMode, RecNum})
            ' The record type here must match the type the blocking signature declares, because
            ' Invoke reads slot 1 using that parameter's type.
            Data = CType(results(1),MSGERROR)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadHistoryErrorMsgAsync(ByVal ReadMode As Integer, ByVal RecNum As UInteger)
            ' Passes Nothing as the user state.
            Me.ReadHistoryErrorMsgAsync(ReadMode, RecNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadHistoryErrorMsgAsync(ByVal ReadMode As Integer, ByVal RecNum As UInteger, ByVal userState As Object)
            ' The delegate is assigned once and reused.
            If (Me.ReadHistoryErrorMsgOperationCompleted Is Nothing) Then
                Me.ReadHistoryErrorMsgOperationCompleted = AddressOf Me.OnReadHistoryErrorMsgOperationCompleted
            End If
            ' Sends ReadMode and RecNum in the same order as the blocking form.
            Me.InvokeAsync("ReadHistoryErrorMsg", New Object() {ReadMode, RecNum}, Me.ReadHistoryErrorMsgOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadHistoryErrorMsgOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when a handler exists.
            If (Not (Me.ReadHistoryErrorMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded so handlers can tell a failed read from a returned record.
                RaiseEvent ReadHistoryErrorMsgCompleted(Me, New ReadHistoryErrorMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadHistoryLogMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadHistoryLogMsg(ByVal NoHistory As Integer, ByVal ReadMode As Integer, ByVal RecNum As UInteger, ByRef Data As MSGLOGS, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Three inputs go out by position: NoHistory, ReadMode, RecNum. This order must match
            ' the parameter order of the method, or values would be sent under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("ReadHistoryLogMsg", New Object() {NoHistory, ReadMode, RecNum})
            ' The MSGLOGS record in slot 1 becomes Data. As in the other history reads, the error
            ' pair follows in slots 2 and 3.
            Data = CType(results(1),MSGLOGS)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadHistoryLogMsgAsync(ByVal NoHistory As Integer, ByVal ReadMode As Integer, ByVal RecNum As UInteger)
            ' Passes Nothing as the user state.
            Me.ReadHistoryLogMsgAsync(NoHistory, ReadMode, RecNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadHistoryLogMsgAsync(ByVal NoHistory As Integer, ByVal ReadMode As Integer, ByVal RecNum As UInteger, ByVal userState As Object)
            ' The delegate is created on first use and kept for later calls.
            If (Me.ReadHistoryLogMsgOperationCompleted Is Nothing) Then
                Me.ReadHistoryLogMsgOperationCompleted = AddressOf Me.OnReadHistoryLogMsgOperationCompleted
            End If
            ' The argument array repeats the blocking form's three inputs in the same order.
            Me.InvokeAsync("ReadHistoryLogMsg", New Object() {NoHistory, ReadMode, RecNum}, Me.ReadHistoryLogMsgOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadHistoryLogMsgOperationCompleted(ByVal arg As Object)
            ' Completions are dropped when no handler is subscribed.
            If (Not (Me.ReadHistoryLogMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results with the layout retval, Data, ErrClass, ErrNum.
                RaiseEvent ReadHistoryLogMsgCompleted(Me, New ReadHistoryLogMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadHistoryAnomalyMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadHistoryAnomalyMsg(ByVal ReadMode As Integer, ByVal RecNum As UInteger, ByRef Data As MSGANOMALY, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Same two-input pattern as the other history reads, with MSGANOMALY as the record in
            ' slot 1.
            Dim results() As Object = Me.Invoke("ReadHistoryAnomalyMsg", New Object() {ReadMode, RecNum})
            Data = CType(results(1),MSGANOMALY)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The retval status is returned alongside the ErrClass/ErrNum pair.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadHistoryAnomalyMsgAsync(ByVal ReadMode As Integer, ByVal RecNum As UInteger)
            ' Passes Nothing as the user state.
            Me.ReadHistoryAnomalyMsgAsync(ReadMode, RecNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadHistoryAnomalyMsgAsync(ByVal ReadMode As Integer, ByVal RecNum As UInteger, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.ReadHistoryAnomalyMsgOperationCompleted Is Nothing) Then
                Me.ReadHistoryAnomalyMsgOperationCompleted = AddressOf Me.OnReadHistoryAnomalyMsgOperationCompleted
            End If
            ' Sends ReadMode and RecNum, as in the blocking form.
            Me.InvokeAsync("ReadHistoryAnomalyMsg", New Object() {ReadMode, RecNum}, Me.ReadHistoryAnomalyMsgOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadHistoryAnomalyMsgOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when a handler is attached.
            If (Not (Me.ReadHistoryAnomalyMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and UserState are passed through so a handler can match the completion
                ' to the call that started it.
                RaiseEvent ReadHistoryAnomalyMsgCompleted(Me, New ReadHistoryAnomalyMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadCurrentErrorMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadCurrentErrorMsg(ByVal Process As UShort, ByRef Data As MSGERROR, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Process is the only input. Slot 1 is read as MSGERROR, the same type the history
            ' error read returns, so current and historical error records share one type.
            Dim results() As Object = Me.Invoke("ReadCurrentErrorMsg", New Object() {Process})
            Data = CType(results(1),MSGERROR)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' The retval status is returned alongside the error pair.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadCurrentErrorMsgAsync(ByVal Process As UShort)
            ' Passes Nothing as the user state.
            Me.ReadCurrentErrorMsgAsync(Process, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadCurrentErrorMsgAsync(ByVal Process As UShort, ByVal userState As Object)
            ' The delegate is created on first use and reused.
            If (Me.ReadCurrentErrorMsgOperationCompleted Is Nothing) Then
                Me.ReadCurrentErrorMsgOperationCompleted = AddressOf Me.OnReadCurrentErrorMsgOperationCompleted
            End If
            ' Process is the single element of the argument array.
            Me.InvokeAsync("ReadCurrentErrorMsg", New Object() {Process}, Me.ReadCurrentErrorMsgOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadCurrentErrorMsgOperationCompleted(ByVal arg As Object)
            ' The completion is skipped when nothing is subscribed.
            If (Not (Me.ReadCurrentErrorMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results with the layout retval, Data, ErrClass, ErrNum.
                RaiseEvent ReadCurrentErrorMsgCompleted(Me, New ReadCurrentErrorMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadCurrentEmergMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadCurrentEmergMsg(ByVal Process As UShort, ByRef Data As MSGEMERGENCY, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Like ReadCurrentErrorMsg, with an MSGEMERGENCY record in slot 1.
            Dim results() As Object = Me.Invoke("ReadCurrentEmergMsg", New Object() {Process})
            Data = CType(results(1),MSGEMERGENCY)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' Returns the retval status; ErrClass and ErrNum are already set from slots 2 and 3.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadCurrentEmergMsgAsync(ByVal Process As UShort)
            ' Passes Nothing as the user state.
            Me.ReadCurrentEmergMsgAsync(Process, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadCurrentEmergMsgAsync(ByVal Process As UShort, ByVal userState As Object)
            ' The delegate is created once per proxy instance.
            If (Me.ReadCurrentEmergMsgOperationCompleted Is Nothing) Then
                Me.ReadCurrentEmergMsgOperationCompleted = AddressOf Me.OnReadCurrentEmergMsgOperationCompleted
            End If
            ' Sends only Process.
            Me.InvokeAsync("ReadCurrentEmergMsg", New Object() {Process}, Me.ReadCurrentEmergMsgOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadCurrentEmergMsgOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when a handler exists.
            If (Not (Me.ReadCurrentEmergMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results layout matches the blocking form.
                RaiseEvent ReadCurrentEmergMsgCompleted(Me, New ReadCurrentEmergMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="ReadCurrentAnomalyMsg-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadCurrentAnomalyMsg(ByRef Data As MSGANOMALY, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Unlike the other two current-record reads, this one sends no Process value; the
            ' argument array is empty.
            Dim results() As Object = Me.Invoke("ReadCurrentAnomalyMsg", New Object(-1) {})
            Data = CType(results(1),MSGANOMALY)
            ErrClass = CType(results(2),UInteger)
            ErrNum = CType(results(3),UInteger)
            ' Returns the retval status read from slot 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadCurrentAnomalyMsgAsync()
            ' Passes Nothing as the user state.
            Me.ReadCurrentAnomalyMsgAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadCurrentAnomalyMsgAsync(ByVal userState As Object)
            ' The delegate is created on first use and reused.
            If (Me.ReadCurrentAnomalyMsgOperationCompleted Is Nothing) Then
                Me.ReadCurrentAnomalyMsgOperationCompleted = AddressOf Me.OnReadCurrentAnomalyMsgOperationCompleted
            End If
            ' Sends an empty argument array, matching the blocking form.
            Me.InvokeAsync("ReadCurrentAnomalyMsg", New Object(-1) {}, Me.ReadCurrentAnomalyMsgOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadCurrentAnomalyMsgOperationCompleted(ByVal arg As Object)
            ' The completion is ignored when no handler is attached.
            If (Not (Me.ReadCurrentAnomalyMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four-slot results unchanged.
                RaiseEvent ReadCurrentAnomalyMsgCompleted(Me, New ReadCurrentAnomalyMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="GetPTechSizes-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPTechSizes(ByVal Process As UShort, ByRef Ind1 As UShort, ByRef Ind2 As UShort, ByRef Ind3 As UShort, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' Has six result slots. For a reply with retval 0, sizes 3, 4 and 5, and an error pair
            ' of 0 and 0, results is {0, 3, 4, 5, 0, 0}: slots 1 to 3 fill Ind1 to Ind3, and slots
            ' 4 and 5 fill ErrClass and ErrNum.
            Dim results() As Object = Me.Invoke("GetPTechSizes", New Object() {Process})
            Ind1 = CType(results(1),UShort)
            Ind2 = CType(results(2),UShort)
            Ind3 = CType(results(3),UShort)
            ErrClass = CType(results(4),UInteger)
            ErrNum = CType(results(5),UInteger)
            ' The retval status is returned separately from the error pair.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPTechSizesAsync(ByVal Process As UShort)
            ' Passes Nothing as the user state.
            Me.GetPTechSizesAsync(Process, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPTechSizesAsync(ByVal Process As UShort, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.GetPTechSizesOperationCompleted Is Nothing) Then
                Me.GetPTechSizesOperationCompleted = AddressOf Me.OnGetPTechSizesOperationCompleted
            End If
            ' Only Process is sent. The three sizes come back only inside the forwarded results.
            Me.InvokeAsync("GetPTechSizes", New Object() {Process}, Me.GetPTechSizesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPTechSizesOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when a handler is attached.
            If (Not (Me.GetPTechSizesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the six-slot results with the same layout as the blocking form.
                RaiseEvent GetPTechSizesCompleted(Me, New GetPTechSizesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn:OPENcontrol", ResponseElementName:="LoadPTech-R", ResponseNamespace:="urn:OPENcontrol", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadPTech(ByVal Process As UShort,   <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  ByVal PPPathName As String, ByVal WriteMode As UShort, ByVal Sheet As UShort, ByVal Line As UShort, ByVal Column As UShort, ByVal NumVar As UShort,   <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  ByVal Data() As Double, ByRef ErrClass As UInteger, ByRef ErrNum As UInteger) As <System.Xml.Serialization.XmlElementAttribute("retval")> UShort
            ' LoadPTech has eight inputs and no data outputs, so results holds only retval,
            ' ErrClass and ErrNum. PPPathName and Data are nullable, so passing Nothing for either
            ' sends a nil element. NumVar is sent as given and is not derived from the length of
            ' Data.
            Dim results() As Object = Me.Invoke("LoadPTech", New Object() {Process, PPPathName, WriteMode, Sheet, Line, Column, NumVar, Data})
            ' Because nothing else comes back, the error pair is in slots 1 and 2 here, not in
            ' slots 2 and 3 as in the read operations.
            ErrClass = CType(results(1),UInteger)
            ErrNum = CType(results(2),UInteger)
            ' Slot 0 is returned as the status.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadPTechAsync(ByVal Process As UShort, ByVal PPPathName As String, ByVal WriteMode As UShort, ByVal Sheet As UShort, ByVal Line As UShort, ByVal Column As UShort, ByVal NumVar As UShort, ByVal Data() As Double)
            ' Passes Nothing as the user state and forwards all eight inputs unchanged.
            Me.LoadPTechAsync(Process, PPPathName, WriteMode, Sheet, Line, Column, NumVar, Data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadPTechAsync(ByVal Process As UShort, ByVal PPPathName As String, ByVal WriteMode As UShort, ByVal Sheet As UShort, ByVal Line As UShort, ByVal Column As UShort, ByVal NumVar As UShort, ByVal Data() As Double, ByVal userState As Object)
            ' The delegate is created on first use and kept for later uploads on this instance.
            If (Me.LoadPTechOperationCompleted Is Nothing) Then
                Me.LoadPTechOperationCompleted = AddressOf Me.OnLoadPTechOperationCompleted
            End If
            ' Sends the same eight values in the same order as the blocking form. Every input is
            ' ByVal, so the asynchronous form takes the same inputs as the blocking one. The
            ' status and the error pair arrive only through the completion path.
            Me.InvokeAsync("LoadPTech", New Object() {Process, PPPathName, WriteMode, Sheet, Line, Column, NumVar, Data}, Me.LoadPTechOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
