' Defines XML-serializable message classes for logical drive commands: request classes hold the
' input parameters, and each class whose name ends in R holds a reply made of retval, ErrClass,
' ErrNum and, for some commands, a returned string. XmlSerializer reads and writes the public
' properties as child elements in the urn:OPENcontrol namespace, in the sequence given by each
' Order value. Every class keeps plain private backing fields and routes each setter through its
' own RaisePropertyChanged, so any assignment notifies listeners, including one made by the
' serializer while reading a reply. The classes share no state with each other.
Namespace OpenControl

#Region "Class LogFSGetHiddenDriveList"
    ''' <summary>
    ''' AnonymousType:=True gives this class no named schema type of its own, so the serializer
    ''' expects it as the content of an element declared elsewhere; elements from any namespace
    ''' other than urn:OPENcontrol do not match these properties and leave them at their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class LogFSGetHiddenDriveList
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to 0 when never set; as a UShort it holds 0 through 65535, and an XML value
        ''' outside that range makes deserialization fail instead of wrapping.
        ''' </summary>
        Private indexField As UShort

        'Remark The LogFSGetHiddenDriveList command is not implemented in OPEN Control 2012.

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Index() As UShort
            Get
                Return Me.indexField
            End Get
            Set(ByVal value As UShort)
                Me.indexField = value
                ' The setter does no comparison, so this fires on every assignment, even when the
                ' new value equals the old one.
                Me.RaisePropertyChanged("Index")
            End Set
        End Property

        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
          Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so the Nothing check and the call use the
            ' same handler list; a handler removed on another thread between the two steps cannot
            ' cause a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The name passed in must match the property name exactly, case included (for
                ' example "retval", lower case, in the reply classes), because listeners such as
                ' data bindings look the property up by this string.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region ' End Class LogFSGetHiddenDriveList

#Region "Class LogFSGetHiddenDriveListR"
    ''' <summary>
    ''' Reply to LogFSGetHiddenDriveList; Order values 0 to 3 fix the element sequence as retval,
    ''' DriveName, ErrClass, ErrNum, which the serializer uses when writing and expects when
    ''' reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class LogFSGetHiddenDriveListR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' UShort here is the same type as the System.UInt16 retval in LogFSGetDrivePathR, so every
        ''' reply carries this value in the same 0 to 65535 range.
        ''' </summary>
        Private retvalField As UShort

        ''' <summary>
        ''' Because DriveName is marked IsNullable, a Nothing value is written as an element flagged
        ''' xsi:nil rather than dropped, and a nil element read back sets this field to Nothing.
        ''' </summary>
        Private driveNameField As String

        Private errClassField As UInteger

        ''' <summary>
        ''' ErrClass and ErrNum are UInteger, range 0 to 4294967295; a reply that omits either
        ''' element leaves it at 0, so 0 is also what an absent error reads as.
        ''' </summary>
        Private errNumField As UInteger

        'Remark The LogFSGetHiddenDriveList command is not implemented in OPEN Control 2012.

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ' Returns the hidden drive
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property DriveName() As String
            Get
                Return Me.driveNameField
            End Get
            Set(ByVal value As String)
                ' The string is stored as received, with no trimming or checking.
                Me.driveNameField = value
                Me.RaisePropertyChanged("DriveName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As UInteger
            Get
                ' Once any member carries an Order value, XmlSerializer requires every serialized
                ' member of the type to carry one, so a property added to any of these classes
                ' needs its own Order, such as 4 after ErrNum here.
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
          Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region ' End Class LogFSGetHiddenDriveListR


#Region "Class LogFSGetDrivePath"
    ''' <summary>
    ''' Request paired with LogFSGetDrivePathR; it serializes DriveName first (Order 0) and
    ''' SecurityLevel second (Order 1).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class LogFSGetDrivePath
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private driveNameField As String

        ''' <summary>
        ''' Same name, type and position as SecurityLevel in LogFSRemoveDrive, so a value can be
        ''' copied between those two requests unchanged.
        ''' </summary>
        Private securityLevelField As SECURITYLEVEL

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property DriveName() As String
            Get
                Return Me.driveNameField
            End Get
            Set(ByVal value As String)
                Me.driveNameField = value
                Me.RaisePropertyChanged("DriveName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property SecurityLevel() As SECURITYLEVEL
            Get
                Return Me.securityLevelField
            End Get
            Set(ByVal value As SECURITYLEVEL)
                Me.securityLevelField = value
                Me.RaisePropertyChanged("SecurityLevel")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
          Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region ' End Class LogFSGetDrivePath

#Region "Class LogFSGetDrivePathR"
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class LogFSGetDrivePathR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' System.UInt16 and System.UInt32 are the same types as the UShort and UInteger used in
        ''' the other reply classes, so this reply's retval, ErrClass and ErrNum serialize exactly
        ''' like theirs.
        ''' </summary>
        Private retvalField As System.UInt16

        Private drivePathField As String

        Private errClassField As System.UInt32

        Private errNumField As System.UInt32

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As System.UInt16
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As System.UInt16)
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        ' Returns the drive path
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property DrivePath() As String
            Get
                Return Me.drivePathField
            End Get
            Set(ByVal value As String)
                ' Like DriveName in the hidden-drive reply, this is nullable in the XML: Nothing
                ' is written as an xsi:nil element, and reading one back stores Nothing.
                Me.drivePathField = value
                Me.RaisePropertyChanged("DrivePath")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrClass() As System.UInt32
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As System.UInt32)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property ErrNum() As System.UInt32
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As System.UInt32)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
          Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region ' End Class LogFSGetDrivePathR

#Region "Class LogFSAddDrive"
    ''' <summary>
    ''' Request with four elements in Order 0 to 3: DriveName, PathName, Temporary, SecurityLevel;
    ''' its reply shape is LogFSAddDriveR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class LogFSAddDrive
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private driveNameField As String

        ''' <summary>
        ''' The setter stores the path exactly as assigned and does not enforce the trailing
        ''' backslash the remarks call for, so any caller building this request must add it itself.
        ''' </summary>
        Private pathNameField As String

        ''' <summary>
        ''' Temporary is a Boolean value type, so it is always written, as false when never set, and
        ''' an omitted element reads back as False.
        ''' </summary>
        Private temporaryField As Boolean

        Private securityLevelField As SECURITYLEVEL

#Region "Remarks"
        'Remark Attention: The string in the PathName parameter  has to contain a slash as the last char. (e. g. C:\public\ instead of C:\public)
        ' The DriveName has to include the "$" char only in case of an unified path (e. g: From an OSO-App unified path would be $\COMP\ instead of $COMP)
#End Region

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property DriveName() As String
            Get
                Return Me.driveNameField
            End Get
            Set(ByVal value As String)
                ' The dollar sign rule in the remarks is not checked here either; whatever string
                ' is assigned is what gets serialized.
                Me.driveNameField = value
                Me.RaisePropertyChanged("DriveName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property PathName() As String
            Get
                Return Me.pathNameField
            End Get
            Set(ByVal value As String)
                Me.pathNameField = value
                Me.RaisePropertyChanged("PathName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property Temporary() As Boolean
            Get
                Return Me.temporaryField
            End Get
            Set(ByVal value As Boolean)
                Me.temporaryField = value
                Me.RaisePropertyChanged("Temporary")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
        Public Property SecurityLevel() As SECURITYLEVEL
            Get
                Return Me.securityLevelField
            End Get
            Set(ByVal value As SECURITYLEVEL)
                Me.securityLevelField = value
                Me.RaisePropertyChanged("SecurityLevel")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
          Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region ' End Class LogFSAddDrive

#Region "Class LogFSAddDriveR"
    ''' <summary>
    ''' Same retval, ErrClass and ErrNum trio as the other replies, but numbered Order 0 to 2
    ''' because no data element sits between retval and ErrClass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class LogFSAddDriveR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private retvalField As UShort

        Private errClassField As UInteger

        Private errNumField As UInteger

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property retval() As UShort
            Get
                Return Me.retvalField
            End Get
            Set(ByVal value As UShort)
                ' Assigning a value already held still raises PropertyChanged, so a listener that
                ' reacts to retval should not treat each notification as a new result.
                Me.retvalField = value
                Me.RaisePropertyChanged("retval")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property ErrClass() As UInteger
            Get
                Return Me.errClassField
            End Get
            Set(ByVal value As UInteger)
                Me.errClassField = value
                Me.RaisePropertyChanged("ErrClass")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property ErrNum() As UInteger
            Get
                Return Me.errNumField
            End Get
            Set(ByVal value As UInteger)
                Me.errNumField = value
                Me.RaisePropertyChanged("ErrNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
          Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region ' End Class LogFSAddDriveR

#Region "Class LogFSRemoveDrive"
    ''' <summary>
    ''' Carries the same two elements, in the same order, as LogFSGetDrivePath; only the class name
    ''' and the command it stands for differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="urn:OPENcontrol")> _
    Public Class LogFSRemoveDrive
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private driveNameField As String

        Private securityLevelField As SECURITYLEVEL

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property DriveName() As String
            Get
                Return Me.driveNameField
            End Get
            Set(ByVal value As String)
                ' As in the other requests, a Nothing DriveName is serialized as an xsi:nil
                ' element rather than omitted.
                Me.driveNameField = value
                Me.RaisePropertyChanged("DriveName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property SecurityLevel() As SECURITYLEVEL
            Get
                Return Me.securityLevelField
            End Get
            Set(ByVal value As SECURITYLEVEL)
                Me.securityLevelField = value
                Me.RaisePropertyChanged("SecurityLevel")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
          Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each of the seven classes declares its own copy of this helper rather than inheriting
        ''' one, so any change to how notifications are raised must be repeated in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
#End Region ' End Class LogFSRemoveDrive

End Namespace
