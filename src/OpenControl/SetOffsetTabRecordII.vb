' Defines XML-serializable message classes in the urn:OPENcontrol namespace, grouped as request
' and reply pairs in which each reply class has the request's name plus a trailing R. The request
' classes hold the inputs: a record number and a record buffer, or a directory name. Each reply
' holds a UInt16 retval followed by ErrClass and ErrNum, and GetUserTabRecordIIR also returns a
' record buffer between them. Every property uses the same pattern: the setter stores into a
' private backing field and then raises PropertyChanged with the property's name. The XmlElement
' Order values fix the element sequence that XmlSerializer writes and expects when reading.
Namespace OpenControl
    ''' <summary>
    ''' Setzt ein Offset in der Offset-Tabelle (Achsen-Koordinanten)
    ''' </summary>
    ''' <remarks>Bei der Arbeit mit Offsets in der Offset-Tabelle sollte immer zuerst ein GetOffsetTabRecord ausgeführt werden. 
    ''' Abhängig von der Philosophie der Maschine kann ansonsten in der Offset-Tabelle ein Wert auf Null gesetzt werden. 
    ''' Die externen Komponenten (z. B. Bohrheits, Super-VAR , FIE , StarCam , HSC , InPos ) können ihre an der Maschine notwendigen 
    ''' Offsets in der Offset-Tabelle setzen.</remarks>
    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
        System.Diagnostics.DebuggerStepThrough(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Partial Public Class SetOffsetTabRecordII
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for RecordNum. UInt32 and UInteger are the same type, so the property
        ''' passes it through without conversion, across the full 0 to 4294967295 range and with no
        ''' check here.
        ''' </summary>
        Private recordNumField As UInt32

        ''' <summary>
        ''' Holds whatever was last assigned through RecordBuff. Nothing in this class sets an
        ''' initial buffer, so it keeps the type's default until a caller or the deserializer
        ''' assigns one.
        ''' </summary>
        Private recordBuffField As OFFSETTABLEII

        ''' <summary>
        ''' 0: Offset alle Kanäle. Die Offsets sind nicht akkumuliert; die Daten am Offset-Speicherort (Slot-Adresse) werden als Offset-Wert interpretiert.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property RecordNum() As UInteger
            Get
                Return Me.recordNumField
            End Get
            Set(ByVal value As UInteger)
                Me.recordNumField = value
                ' Raised only after the field is stored, so a handler that reads RecordNum sees
                ' the new value. It fires on every assignment, including one with an unchanged
                ' value. The string must match the property name exactly, or listeners that filter
                ' by name will miss the change.
                Me.RaisePropertyChanged("RecordNum")
            End Set
        End Property

        ''' <summary>
        ''' Wert, der die Bewegung und den Offset in der Offset-Tabelle ausgibt 
        ''' </summary>
        ''' <remarks>
        '''Jeder Bereich enthält vier Wörter (ein Parameter pro Bereich)
        ''' </remarks>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property RecordBuff() As OFFSETTABLEII
            Get
                Return Me.recordBuffField
            End Get
            Set(ByVal value As OFFSETTABLEII)
                Me.recordBuffField = value
                ' Only replacing the whole buffer passes through this setter. Later edits to the
                ' buffer's own members raise no RecordBuff notification.
                Me.RaisePropertyChanged("RecordBuff")
            End Set
        End Property

        ''' <summary>
        ''' If no handler is attached, RaiseEvent does nothing, so the setters also work on
        ''' instances that nobody observes, such as those XmlSerializer builds while reading.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' All setters in the class send their notifications through this helper, with a new
        ''' PropertyChangedEventArgs for each call. It is Protected, so derived classes can raise
        ''' the event for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
        System.Diagnostics.DebuggerStepThrough(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Partial Public Class SetOffsetTabRecordIIR
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' retval is 16 bits wide, while ErrClass and ErrNum are 32 bits. Values copied in from a
        ''' wider source must fit in 0 to 65535.
        ''' </summary>
        Private retvalField As UInt16

        Private errClassField As UInt32

        Private errNumField As UInt32

        ''' <summary>
        ''' Order 0 places retval first in the reply, ahead of ErrClass at 1 and ErrNum at 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                ' The notification name is the lowercase "retval", spelled the same as the
                ' property. Handlers that compare names case-sensitively must use this exact
                ' spelling.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' ErrClass and ErrNum are kept as two separate elements. This class neither interprets nor
        ''' combines them with retval.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event and helper instead of sharing a base class, so a
        ''' change to the notification pattern has to be repeated in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
        System.Diagnostics.DebuggerStepThrough(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Partial Public Class GetUserTabRecordII
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The request carries only the record number. The table record itself comes back in
        ''' GetUserTabRecordIIR.RecordBuff.
        ''' </summary>
        Private recordNumField As UInt32

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property RecordNum() As UInteger
            Get
                Return Me.recordNumField
            End Get
            Set(ByVal value As UInteger)
                Me.recordNumField = value
                Me.RaisePropertyChanged("RecordNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
        System.Diagnostics.DebuggerStepThrough(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Partial Public Class GetUserTabRecordIIR
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UInt16

        ''' <summary>
        ''' Unlike the other replies, this one carries a payload. Its buffer sits at Order 1,
        ''' between retval and the error fields.
        ''' </summary>
        Private recordBuffField As USERTABLEII

        Private errClassField As UInt32

        Private errNumField As UInt32

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ''' <summary>
        ''' Because the buffer takes Order 1, ErrClass and ErrNum move to 2 and 3 in this reply,
        ''' while the other replies use 1 and 2. Reordering any element changes the expected XML
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property RecordBuff() As USERTABLEII
            Get
                Return Me.recordBuffField
            End Get
            Set(ByVal value As USERTABLEII)
                Me.recordBuffField = value
                ' A handler bound to the reply sees this notification when XmlSerializer fills the
                ' buffer while reading the response.
                Me.RaisePropertyChanged("RecordBuff")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
        System.Diagnostics.DebuggerStepThrough(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Partial Public Class SetUserTabRecordII
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same element layout as SetOffsetTabRecordII, with RecordNum at Order 0 and RecordBuff at
        ''' Order 1. Only the buffer type differs, USERTABLEII instead of OFFSETTABLEII, so the XML
        ''' shape differs only inside the buffer element.
        ''' </summary>
        Private recordNumField As UInt32

        Private recordBuffField As USERTABLEII

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property RecordNum() As UInteger
            Get
                Return Me.recordNumField
            End Get
            Set(ByVal value As UInteger)
                Me.recordNumField = value
                ' Same notify-after-store order as the other setters, so listeners always read the
                ' stored value.
                Me.RaisePropertyChanged("RecordNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property RecordBuff() As USERTABLEII
            Get
                Return Me.recordBuffField
            End Get
            Set(ByVal value As USERTABLEII)
                Me.recordBuffField = value
                Me.RaisePropertyChanged("RecordBuff")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
        System.Diagnostics.DebuggerStepThrough(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Partial Public Class SetUserTabRecordIIR
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This reply has the same three fields and the same order as SetOffsetTabRecordIIR and
        ''' SaveTablesR.
        ''' </summary>
        Private retvalField As UInt16

        Private errClassField As UInt32

        Private errNumField As UInt32

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                ' Raised with the lowercase name, as in the other reply classes.
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
        System.Diagnostics.DebuggerStepThrough(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Partial Public Class SaveTables
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' May hold Nothing. Because of IsNullable:=True on the property, XmlSerializer writes
        ''' Nothing as an element marked xsi:nil="true" instead of leaving the element out.
        ''' </summary>
        Private localDirField As String

        ''' <summary>
        '''  NULL; Parameterwert wird ignoriert
        '''  * Verzeichnisname zu Sicherungstabellen 
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>
        Public Property LocalDir() As String
            Get
                Return Me.localDirField
            End Get
            Set(ByVal value As String)
                Me.localDirField = value
                ' The directory string is stored as given, with no check for empty text, path
                ' format or existence. Nothing and an empty string stay distinct values.
                Me.RaisePropertyChanged("LocalDir")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This notification fires for LocalDir changes exactly as the numeric properties do.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.Serializable(),
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
        System.Diagnostics.DebuggerStepThrough(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="urn:OPENcontrol")>
    Partial Public Class SaveTablesR
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The SaveTables reply reports its outcome only through these three fields and returns no
        ''' table data.
        ''' </summary>
        Private retvalField As UInt16

        Private errClassField As UInt32

        Private errNumField As UInt32

        ''' <summary>
        ''' Order 0 keeps retval first here, matching the other replies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                ' Set by the caller or by deserialization of the reply. This class adds no logic
                ' that derives it from retval.
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                ' As in every class here, ErrNum notifies under its exact property name.
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This is the last copy of the shared notification helper. Its behavior matches the
            ' helper in each class above.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
