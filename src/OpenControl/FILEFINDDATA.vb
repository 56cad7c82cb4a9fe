' Carries one file's attributes, three timestamps, size and name as an XML record of type
' FILE-FIND-DATA in the urn:OPENcontrol namespace. Each timestamp and the size are kept as two
' separate unsigned 32-bit fields, and the class never joins, orders or checks them. It only holds
' what is set or deserialized. Each setter writes its field and then calls RaisePropertyChanged
' with the property's name, and the Order values fix the element sequence from FileAttributes
' through FileName.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", TypeName:="FILE-FIND-DATA")>
    <Serializable()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Diagnostics.DebuggerStepThrough()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    Public Class FILEFINDDATA
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stored as raw bits; no flag is tested or interpreted in this class.
        ''' </summary>
        Private fileAttributesField As UInteger

        ''' <summary>
        ''' Each time is split into a Low and a High UInteger. If a consumer joins a pair into one
        ''' 64-bit number it computes High * 2^32 + Low, so High 1 and Low 5 give 4294967301.
        ''' Because nothing here keeps the halves together, they must be set as a pair. Each
        ''' assignment raises its own event, so a listener can briefly see a new half beside an old
        ''' one.
        ''' </summary>
        Private lowDateCreationTimeField As UInteger

        Private highDateCreationTimeField As UInteger

        Private lowDateLastAccessTimeField As UInteger

        Private highDateLastAccessTimeField As UInteger

        Private lowDateLastWriteTimeField As UInteger

        Private highDateLastWriteTimeField As UInteger

        ''' <summary>
        ''' The size pair puts High before Low, the reverse of the time pairs. The element order in
        ''' XML comes from the Order values on the properties and not from the order of these field
        ''' declarations.
        ''' </summary>
        Private fileSizeHighField As UInteger

        Private fileSizeLowField As UInteger

        Private fileNameField As String

        ''' <summary>
        ''' These UInteger elements have no IsNullable because a value type cannot be Nothing, so
        ''' each is always written. An element absent on read leaves its field at 0. A number
        ''' outside 0..4294967295 in incoming XML makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property FileAttributes() As UInteger
            Get
                Return Me.fileAttributesField
            End Get
            Set
                Me.fileAttributesField = Value
                Me.RaisePropertyChanged("FileAttributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property LowDateCreationTime() As UInteger
            Get
                Return Me.lowDateCreationTimeField
            End Get
            Set
                Me.lowDateCreationTimeField = Value
                Me.RaisePropertyChanged("LowDateCreationTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property HighDateCreationTime() As UInteger
            Get
                Return Me.highDateCreationTimeField
            End Get
            Set
                Me.highDateCreationTimeField = Value
                Me.RaisePropertyChanged("HighDateCreationTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property LowDateLastAccessTime() As UInteger
            Get
                Return Me.lowDateLastAccessTimeField
            End Get
            Set
                Me.lowDateLastAccessTimeField = Value
                Me.RaisePropertyChanged("LowDateLastAccessTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property HighDateLastAccessTime() As UInteger
            Get
                Return Me.highDateLastAccessTimeField
            End Get
            Set
                Me.highDateLastAccessTimeField = Value
                Me.RaisePropertyChanged("HighDateLastAccessTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property LowDateLastWriteTime() As UInteger
            Get
                Return Me.lowDateLastWriteTimeField
            End Get
            Set
                Me.lowDateLastWriteTimeField = Value
                Me.RaisePropertyChanged("LowDateLastWriteTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property HighDateLastWriteTime() As UInteger
            Get
                Return Me.highDateLastWriteTimeField
            End Get
            Set
                Me.highDateLastWriteTimeField = Value
                Me.RaisePropertyChanged("HighDateLastWriteTime")
            End Set
        End Property

        ''' <summary>
        ''' Order 7 before Order 8 means FileSizeHigh is written ahead of FileSizeLow in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>
        Public Property FileSizeHigh() As UInteger
            Get
                Return Me.fileSizeHighField
            End Get
            Set
                Me.fileSizeHighField = Value
                Me.RaisePropertyChanged("FileSizeHigh")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>
        Public Property FileSizeLow() As UInteger
            Get
                Return Me.fileSizeLowField
            End Get
            Set
                Me.fileSizeLowField = Value
                Me.RaisePropertyChanged("FileSizeLow")
            End Set
        End Property

        ''' <summary>
        ''' FileName is the only reference-typed member, so it is the only one that can be Nothing.
        ''' IsNullable writes that case as xsi:nil, while an empty string gives an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=9)>
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = Value
                Me.RaisePropertyChanged("FileName")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can raise notices for its own members. A Nothing or empty
        ''' name is passed through unchanged, and listeners conventionally read that as all
        ''' properties having changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
