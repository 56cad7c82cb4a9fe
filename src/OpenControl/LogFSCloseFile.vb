' Defines XML message bodies in the urn:OPENcontrol namespace for closing a file, writing a record
' and reading a record. Each request is paired with a reply class whose name ends in R, and there
' is also a reply class for opening a file. XmlSerializer writes each object as a sequence of
' child elements in the order set by each property's Order value, and it reads replies back
' through the same setters. Every setter stores the value in its private backing field and then
' raises PropertyChanged with the property's name, so listeners see both caller edits and values
' filled in during deserialization. The classes share no state; pairing requests with replies and
' acting on retval, ErrClass and ErrNum is left to callers.
Imports System.Xml.Serialization

Namespace OpenControl
    
    ''' <summary>
    ''' Reply to an open-file request. AnonymousType means the schema gives it no named type, so it
    ''' appears only as the content of an element. DebuggerStepThrough makes the debugger step over
    ''' these accessors. Its FileID has the same UShort type and element name as the FileID that the
    ''' request classes below send.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class LogFSOpenFileR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts at 0, the UShort default, and stays 0 if the reply has no retval element, so a
        ''' zero here cannot by itself tell a missing element from a sent zero.
        ''' </summary>
        Private retvalField As UShort
        
        Private fileIDField As UShort
        
        ''' <summary>
        ''' ErrClass and ErrNum are UInteger, written as xs:unsignedInt, so they hold 0 through
        ''' 4294967295; a negative or larger number in incoming XML makes deserialization fail
        ''' instead of wrapping.
        ''' </summary>
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads retval
                ' in response already sees the new value.
                Me.retvalField = value
                ' Raised on every assignment, even when the value is unchanged, and again each
                ' time XmlSerializer fills the property while reading a reply.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FileID() As UShort
            Get
                Return Me.fileIDField
            End Get
            Set
                Me.fileIDField = value
                Me.RaisePropertyChanged("FileID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets data-binding code that looks for that interface
        ''' subscribe; with no subscribers RaiseEvent does nothing, so setters cost little when
        ''' nothing listens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise the event for its own properties; the name passed
        ''' must match the property name exactly, or listeners filtering on that name will miss the
        ''' change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is Me, and a new PropertyChangedEventArgs is created on each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request that names the file to close by FileID together with a Transaction number; Order 0
    ''' and 1 make FileID come first in the XML, then Transaction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class LogFSCloseFile
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Any property added to these classes needs its own XmlElement Order, because
        ''' XmlSerializer rejects a type in which some element members carry Order and others do
        ''' not.
        ''' </summary>
        Private fileIDField As UShort
        
        ''' <summary>
        ''' Transaction is a UShort, limited to 0 through 65535; how numbers are chosen or reused is
        ''' decided by whoever sets it, not here.
        ''' </summary>
        Private transactionField As UShort
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FileID() As UShort
            Get
                Return Me.fileIDField
            End Get
            Set
                Me.fileIDField = value
                Me.RaisePropertyChanged("FileID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Transaction() As UShort
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
                Me.RaisePropertyChanged("Transaction")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to LogFSCloseFile with the same four elements in the same order as LogFSOpenFileR:
    ''' retval, FileID, ErrClass, ErrNum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class LogFSCloseFileR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        Private fileIDField As UShort
        
        ''' <summary>
        ''' Same range rule as the other ErrClass fields: 0 through 4294967295, with out-of-range
        ''' XML failing to read.
        ''' </summary>
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FileID() As UShort
            Get
                Return Me.fileIDField
            End Get
            Set
                Me.fileIDField = value
                Me.RaisePropertyChanged("FileID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying one record to write. RecordLen and Record are separate elements, and
    ''' nothing in this class keeps RecordLen equal to Record.Length, so any agreement between them
    ''' is up to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class LogFSWriteRecord
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private fileIDField As UShort
        
        Private transactionField As UShort
        
        ''' <summary>
        ''' UInteger, so RecordLen can state up to 4294967295 regardless of how many bytes Record
        ''' actually holds.
        ''' </summary>
        Private recordLenField As UInteger
        
        ''' <summary>
        ''' Holds the array reference it is given; the setter does not copy it, so later changes to
        ''' the caller's array show up in what is serialized.
        ''' </summary>
        Private recordField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FileID() As UShort
            Get
                Return Me.fileIDField
            End Get
            Set
                Me.fileIDField = value
                Me.RaisePropertyChanged("FileID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Transaction() As UShort
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
                Me.RaisePropertyChanged("Transaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RecordLen() As UInteger
            Get
                Return Me.recordLenField
            End Get
            Set
                Me.recordLenField = value
                Me.RaisePropertyChanged("RecordLen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=3)>  _
        Public Property Record() As Byte()
            Get
                ' The base64Binary data type writes the bytes as base64 text: a 5-byte record
                ' becomes 8 characters, two 4-character groups with the second padded by one '='.
                Return Me.recordField
            End Get
            Set
                ' IsNullable True means a Nothing array is written as an empty element marked
                ' xsi:nil instead of being left out, and such an element reads back as Nothing.
                Me.recordField = value
                Me.RaisePropertyChanged("Record")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to a write that carries only the status elements retval, ErrClass and ErrNum; unlike
    ''' the open and close replies it has no FileID element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class LogFSWriteRecordR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Read request with the same FileID and Transaction as the write request plus a RecordLen, but
    ''' no Record element; the bytes arrive in LogFSReadRecordR.Record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class LogFSReadRecord
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private fileIDField As UShort
        
        Private transactionField As UShort
        
        ''' <summary>
        ''' RecordLen here is the only size the request states; the reply reports its own count
        ''' separately in DataSize.
        ''' </summary>
        Private recordLenField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FileID() As UShort
            Get
                Return Me.fileIDField
            End Get
            Set
                Me.fileIDField = value
                Me.RaisePropertyChanged("FileID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Transaction() As UShort
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
                Me.RaisePropertyChanged("Transaction")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RecordLen() As UInteger
            Get
                Return Me.recordLenField
            End Get
            Set
                Me.recordLenField = value
                Me.RaisePropertyChanged("RecordLen")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Read reply whose layout differs from the other replies: DataSize and Record sit between
    ''' retval and the error elements, with Order running 0 to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
    Public Class LogFSReadRecordR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private retvalField As UShort
        
        ''' <summary>
        ''' DataSize and Record are filled independently from the XML. If Record is sent as xsi:nil,
        ''' DataSize still holds whatever number was sent, so check Record for Nothing before
        ''' indexing it.
        ''' </summary>
        Private dataSizeField As UInteger
        
        Private recordField() As Byte
        
        Private errClassField As UInteger
        
        Private errNumField As UInteger
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DataSize() As UInteger
            Get
                Return Me.dataSizeField
            End Get
            Set
                Me.dataSizeField = value
                Me.RaisePropertyChanged("DataSize")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true, Order:=2)>  _
        Public Property Record() As Byte()
            Get
                Return Me.recordField
            End Get
            Set
                ' During deserialization this receives the array decoded from base64, or Nothing
                ' when the element is nil; for example, the 8 characters of a 5-byte record decode
                ' back to 5 bytes.
                Me.recordField = value
                Me.RaisePropertyChanged("Record")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ErrClass() As UInteger
            Get
                ' Placed after Record by Order 3, so in the XML the error fields follow the data
                ' rather than precede it.
                Return Me.errClassField
            End Get
            Set
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set
                Me.errNumField = value
                ' Like every setter in these classes, the event fires after the field is stored,
                ' even when the value is unchanged.
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
