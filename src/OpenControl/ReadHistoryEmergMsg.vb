Imports System.Xml.Serialization

Namespace OpenControl

''' <summary>
'''<para>Stop of Sampling function in a monitoring channel</para>
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="urn:OPENcontrol"), _
Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class MonStopSampling : Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    '''ID of the monitoring channel
    ''' </summary>
    Private channelIDField As UInt32

    ''' <remarks/>
    <XmlElement(Order:=0)> _
    Public Property ChannelID() As UInt32
        Get
            ' The request has a single element, ChannelID, at Order 0 in the urn:OPENcontrol
            ' namespace.
            Return Me.channelIDField
        End Get
        Set(ByVal value As UInt32)
            Me.channelIDField = value
            ' The field is assigned before the event is raised, so a handler reading ChannelID
            ' sees the new value. The event is raised even when the value is unchanged.
            Me.RaisePropertyChanged("ChannelID")
        End Set
    End Property

    ''' <remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent in Visual Basic does nothing when no handler is attached. This lets the
        ' setters run during XmlSerializer deserialization before any listener subscribes. The
        ' name passed must match the public property name exactly, or bound listeners will not
        ' refresh.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
'''<para>Stop of Sampling function in a monitoring channel</para>
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="urn:OPENcontrol"), _
Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class MonStopSamplingR : Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    '''Return value of the function
    ''' </summary>
    Private retvalField As UInt16

    ''' <summary>
    '''Class of error
    ''' </summary>
    Private errClassField As UInt32

    ''' <summary>
    '''Error number
    ''' </summary>
    Private errNumField As UInt32

    ''' <remarks/>
    <XmlElement(Order:=0)> _
    Public Property retval() As UInt16
        Get
            ' Once any member carries an Order, XmlSerializer requires Order on every serialized
            ' member. Elements are written and expected in the sequence retval, ErrClass, ErrNum,
            ' so renumbering changes the wire format.
            Return Me.retvalField
        End Get
        Set(ByVal value As UInt16)
            Me.retvalField = value
            ' The string is lowercase "retval" to match the property name. Property-change names
            ' are case-sensitive.
            Me.RaisePropertyChanged("retval")
        End Set
    End Property

    ''' <remarks/>
    <XmlElement(Order:=1)> _
    Public Property ErrClass() As UInt32
        Get
            Return Me.errClassField
        End Get
        Set(ByVal value As UInt32)
            ' The ErrClass setter raises its event after assignment, as every setter in these
            ' classes does. Each element read during deserialization fires one notification.
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property

    ''' <remarks/>
    <XmlElement(Order:=2)> _
    Public Property ErrNum() As UInt32
        Get
            Return Me.errNumField
        End Get
        Set(ByVal value As UInt32)
            Me.errNumField = value
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property

    ''' <remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
'''<para>
'''Get samples of recorded variables
'''</para>
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="urn:OPENcontrol"), _
Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class MonGetVariable : Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    '''<para>
    '''ID of the monitoring channel
    '''</para>
    ''' </summary>
    <XmlElement(Order:=0)> _
    Public Property ChannelID() As UInt32
        Get
            ' The backing field is declared after the property. Declaration position has no effect
            ' on the XML, which follows the Order values only.
            Return Me.channelIDField
        End Get
        Set(ByVal value As UInt32)
            Me.channelIDField = value
            Me.RaisePropertyChanged("ChannelID")
        End Set
    End Property
    Private channelIDField As UInt32

    ''' <summary>
    '''<para>
    '''Identificator of the recorded variable.
    '''</para>
    '''<para>
    '''Variable IDs list: ///CNC/GUI/VARSTR_MON.XML
    '''</para>
    ''' </summary>
    <XmlElement(Order:=1)> _
    Public Property VariableID() As UInt16
        Get
            ' VariableID is also UInt16, so identifiers above 65535 cannot be sent.
            Return Me.variableIDField
        End Get
        Set(ByVal value As UInt16)
            Me.variableIDField = value
            Me.RaisePropertyChanged("VariableID")
        End Set
    End Property
    Private variableIDField As UInt16

    ''' <summary>
    '''<para>
    '''Maximum number of samples requested
    '''</para>
    ''' </summary>
    <XmlElement(Order:=2)> _
    Public Property MaxSamples() As UInt16
        Get
            ' UInt16 caps the request at 65535 samples. The value is serialized as unsignedShort,
            ' so a negative or larger number in the XML fails deserialization.
            Return Me.maxSamplesField
        End Get
        Set(ByVal value As UInt16)
            Me.maxSamplesField = value
            Me.RaisePropertyChanged("MaxSamples")
        End Set
    End Property
    Private maxSamplesField As UInt16

    ''' <remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
'''<para>
'''Get samples of recorded variables 
'''</para>
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="urn:OPENcontrol"), _
Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class MonGetVariableR : Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    '''Return value of the function
    ''' </summary>
    Private retvalField As UInt16

    ''' <remarks/>
    <XmlElement(Order:=0)> _
    Public Property retval() As UInt16
        Get
            ' Element order for this reply is retval, NumSampleRead, DataBuffer, TimeBuffer,
            ' ErrClass, ErrNum, matching Order 0 to 5.
            Return Me.retvalField
        End Get
        Set(ByVal value As UInt16)
            Me.retvalField = value
            Me.RaisePropertyChanged("retval")
        End Set
    End Property

    ''' <summary>
    '''<para>
    '''Number of samples actually read
    '''</para>
    ''' </summary>
    <XmlElement(Order:=1)> _
    Public Property NumSampleRead() As UInt16
        Get
            Return Me.numSampleReadField
        End Get
        Set(ByVal value As UInt16)
            Me.numSampleReadField = value
            Me.RaisePropertyChanged("NumSampleRead")
        End Set
    End Property

    ''' <remarks/>
    Private numSampleReadField As UInt16

    ''' <summary>
    '''<para>
    '''Values of the recorded variable
    '''</para>
    ''' </summary>
    Private dataBufferField() As Double

    ''' <remarks/>
    <XmlArrayAttribute(IsNullable:=true, Order:=2), _
     XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property DataBuffer() As Double()
        Get
            ' With IsNullable true, a Nothing array is written as an element marked xsi:nil rather
            ' than omitted. Individual items are not nullable. The setter keeps the caller's array
            ' reference, so changing elements in place raises no event.
            Return Me.dataBufferField
        End Get
        Set(ByVal value() As Double)
            Me.dataBufferField = value
            Me.RaisePropertyChanged("DataBuffer")
        End Set
    End Property

    ''' <summary>
    '''<para>
    '''Timestamps of the samples
    '''</para>
    ''' </summary>
    <XmlArrayAttribute(IsNullable:=true, Order:=3), _
     XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property TimeBuffer() As Long()
        Get
            ' TimeBuffer holds 64-bit values and serializes after DataBuffer (Order 3). It follows
            ' the same nil and item rules as DataBuffer.
            Return Me.timeBufferField
        End Get
        Set(ByVal value() As Long)
            Me.timeBufferField = value
            Me.RaisePropertyChanged("TimeBuffer")
        End Set
    End Property
    Private timeBufferField() As Long

    ''' <summary>
    '''<para>
    '''Class of error
    '''</para>
    ''' </summary>
    <XmlElement(Order:=4)> _
    Public Property ErrClass() As UInt32
        Get
            Return Me.errClassField
        End Get
        Set(ByVal value As UInt32)
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property
    Private errClassField As UInt32

    ''' <summary>
    '''<para>
    '''Error number
    '''</para>
    ''' </summary>
    <XmlElement(Order:=5)> _
    Public Property ErrNum() As UInt32
        Get
            Return Me.errNumField
        End Get
        Set(ByVal value As UInt32)
            Me.errNumField = value
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property
    Private errNumField As UInt32

    ''' <remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
'''<para>Check if there are faults in CNC history.</para>
'''<para>There are two counters: "ThisBootMsgCounter" counts the number of faults of the current CNC up time, </para>
'''<para>"AllBootMsgCounter" counts the faults of all CNC up times since last erasing action of the history.</para>
'''<para>Up time is the time between a start and a stop of the OPEN CNC system on the PLC.</para>
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="urn:OPENcontrol"), _
Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CheckHistory : Implements System.ComponentModel.INotifyPropertyChanged


    ''' <remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' CheckHistory declares no data members, so the request serializes to an empty element in
        ' urn:OPENcontrol and carries no parameters. Nothing in this class calls
        ' RaisePropertyChanged.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
'''<para>Check if there are faults in CNC history</para>
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="urn:OPENcontrol"), _
Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CheckHistoryR : Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    '''Return value of the function
    ''' </summary>
    Private retvalField As UInt16

    ''' <remarks/>
    <XmlElement(Order:=0)> _
    Public Property [retval]() As UInt16
        Get
            ' The square brackets only escape the identifier; the property and element name stay
            ' "retval".
            Return Me.retvalField
        End Get
        Set(ByVal value As UInt16)
            Me.retvalField = value
            Me.RaisePropertyChanged("retval")
        End Set
    End Property


    ''' <summary>
    '''<para>
    '''Counter of faults of current bootID
    '''</para>
    ''' </summary>
    <XmlArrayAttribute(IsNullable:=true, Order:=1), _
     XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property ThisBootMsgCounter() As UInt32()
        Get
            ' The counter arrays are nullable as a whole but their items are not. A missing array
            ' deserializes as Nothing, not as an empty array, so callers must check before
            ' indexing.
            Return Me.thisBootMsgCounterField
        End Get
        Set(ByVal value() As UInt32)
            Me.thisBootMsgCounterField = value
            Me.RaisePropertyChanged("ThisBootMsgCounter")
        End Set
    End Property
    Private thisBootMsgCounterField() As UInt32

    ''' <summary>
    '''<para>
    '''Counter of faults of all bootIDs
    '''</para>
    ''' </summary>
    <XmlArrayAttribute(IsNullable:=true, Order:=2), _
     XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property AllBootMsgCounter() As UInt32()
        Get
            Return Me.allBootMsgCounterField
        End Get
        Set(ByVal value() As UInt32)
            Me.allBootMsgCounterField = value
            Me.RaisePropertyChanged("AllBootMsgCounter")
        End Set
    End Property
    Private allBootMsgCounterField() As UInt32

    ''' <summary>
    '''<para>
    '''ID of the OPEN CNC start
    '''</para>
    ''' </summary>
    <XmlArrayAttribute(IsNullable:=true, Order:=3), _
     XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property ThisBootID() As UInt32()
        Get
            ' ThisBootID comes after both counter arrays (Order 3). Reordering the arrays would
            ' break deserialization of replies.
            Return Me.thisBootIDField
        End Get
        Set(ByVal value() As UInt32)
            Me.thisBootIDField = value
            Me.RaisePropertyChanged("ThisBootID")
        End Set
    End Property
    Private thisBootIDField() As UInt32

    ''' <summary>
    '''<para>
    '''Class of error
    '''</para>
    ''' </summary>
    <XmlElement(Order:=4)> _
    Public Property ErrClass() As UInt32
        Get
            ' ErrClass is Order 4 here because three arrays precede it, unlike MonStopSamplingR,
            ' where it is Order 1.
            Return Me.errClassField
        End Get
        Set(ByVal value As UInt32)
            Me.errClassField = value
            Me.RaisePropertyChanged("ErrClass")
        End Set
    End Property
    Private errClassField As UInt32

    ''' <summary>
    '''<para>
    '''Error number
    '''</para>
    ''' </summary>
    <XmlElement(Order:=5)> _
    Public Property ErrNum() As UInt32
        Get
            Return Me.errNumField
        End Get
        Set(ByVal value As UInt32)
            Me.errNumField = value
            Me.RaisePropertyChanged("ErrNum")
        End Set
    End Property
    Private errNumField As UInt32

    ''' <remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


''' <summary>
'''<para>Read emergency messages, in music mode it is possible to scroll that forward of a position or backward of a position or to jump in music mode absolute position.</para>
''' </summary>
<XmlType(AnonymousType:=True, [Namespace]:="urn:OPENcontrol"), _
Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ReadHistoryEmergMsg : Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    '''Read mode: =0: read successive; >0: number of positions backward respect to current index; &lt;0: number of positions forward respect to current index
    ''' </summary>
    Private readModeField As Integer

    ''' <summary>
    '''Record number in case
    ''' </summary>
    Private recNumField As UInt32

    ''' <remarks/>
    <XmlElement(Order:=0)> _
    Public Property ReadMode() As Integer
        Get
            ' ReadMode is a signed Integer, unlike the unsigned fields elsewhere, because its sign
            ' selects the direction. For example, -2 moves two positions forward, 3 moves three
            ' back, and 0 reads the next record in sequence.
            Return Me.readModeField
        End Get
        Set(ByVal value As Integer)
            Me.readModeField = value
            Me.RaisePropertyChanged("ReadMode")
        End Set
    End Property

    ''' <remarks/>
    <XmlElement(Order:=1)> _
    Public Property RecNum() As UInt32
        Get
            ' RecNum is unsigned 32-bit, so it cannot carry a negative position. Any direction
            ' comes from ReadMode.
            Return Me.recNumField
        End Get
        Set(ByVal value As UInt32)
            Me.recNumField = value
            Me.RaisePropertyChanged("RecNum")
        End Set
    End Property

    ''' <remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
