' Describes one monitored value by six UShort codes and a Double sampling period, serialized as
' MON-VAR-DESCR in the urn:OPENcontrol namespace. Nothing here validates or combines the codes;
' they travel exactly as set. Each setter stores its field and raises PropertyChanged. Order fixes
' the XML sequence as Class, SubClass, DeviceID, Code, Address, Signal, SamplingPeriod.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace OpenControl

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:OPENcontrol", TypeName:="MON-VAR-DESCR")>
    <Serializable()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Diagnostics.DebuggerStepThrough()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    Public Class MONVARDESCR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private classField As UShort

        Private subClassField As UShort

        Private deviceIDField As UShort

        Private codeField As UShort

        Private addressField As UShort

        Private signalField As UShort

        Private samplingPeriodField As Double

        ''' <summary>
        ''' Class is a reserved word, so the property is declared with brackets. Its actual name is
        ''' plain Class, which is also the XML element name and the string passed to
        ''' RaisePropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property [Class]() As UShort
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = Value
                Me.RaisePropertyChanged("Class")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property SubClass() As UShort
            Get
                Return Me.subClassField
            End Get
            Set
                Me.subClassField = Value
                Me.RaisePropertyChanged("SubClass")
            End Set
        End Property

        ''' <summary>
        ''' DeviceID, Code, Address and Signal share the same 0..65535 range. An out-of-range number
        ''' in incoming XML fails deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property DeviceID() As UShort
            Get
                Return Me.deviceIDField
            End Get
            Set
                Me.deviceIDField = Value
                Me.RaisePropertyChanged("DeviceID")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property Code() As UShort
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = Value
                Me.RaisePropertyChanged("Code")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>
        Public Property Address() As UShort
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = Value
                Me.RaisePropertyChanged("Address")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property Signal() As UShort
            Get
                Return Me.signalField
            End Get
            Set
                Me.signalField = Value
                Me.RaisePropertyChanged("Signal")
            End Set
        End Property

        ''' <summary>
        ''' No check rejects a zero, negative or NaN period. Whatever Double is assigned is stored,
        ''' raised and serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property SamplingPeriod() As Double
            Get
                Return Me.samplingPeriodField
            End Get
            Set
                Me.samplingPeriodField = Value
                Me.RaisePropertyChanged("SamplingPeriod")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The event argument carries only the name, so listeners must read the property again to
        ''' get the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
