' Holds one unsigned record number that XmlSerializer reads or writes as an element in the
' urn:OPENcontrol namespace, and notifies listeners whenever that number is assigned. The setter
' stores the value first and only then calls RaisePropertyChanged, so any handler that reads
' RecordNum sees the new number.
Imports System
Imports System.Xml.Serialization

Namespace OpenControl
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="urn:OPENcontrol")>  _
Public Class GetOffsetTabRecordII
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private recordNumField As UInteger
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property RecordNum() As UInteger
        Get
            Return Me.recordNumField
        End Get
        Set
            Me.recordNumField = value
            Me.RaisePropertyChanged("RecordNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raising the event with no subscribers does nothing. The name passed in must equal the
    ''' property name exactly, or bound listeners miss the change.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
