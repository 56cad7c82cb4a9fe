' Wraps a single unsigned RecordNum so that XmlSerializer can emit it as the first and only
' element in urn:OPENcontrol, and reports each assignment through INotifyPropertyChanged. Values
' run from 0 to 4294967295, and a missing element deserializes as 0.
Imports System
Imports System.Xml.Serialization

Namespace OpenControl
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class GetToolTabRecordII
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private recordNumField As UInteger
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RecordNum() As UInteger
        Get
            Return Me.recordNumField
        End Get
        Set
            ' The field is updated before the event fires, so a handler that reads RecordNum
            ' inside PropertyChanged already gets the assigned value.
            Me.recordNumField = value
            Me.RaisePropertyChanged("RecordNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
