' Stand-in for Microsoft.VisualBasic.Compatibility.VB6 (Microsoft's VB6 compatibility library,
' which Mono does not have): only the control arrays that the forms of Project1 use.
Option Strict Off
Option Explicit On
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace VB6
    ''' <summary>
    ''' A VB6 control array: each member control has a Short index.
    ''' </summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly indexes As New Dictionary(Of T, Short)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub
        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            indexes(o) = Index
            Hook(o)
        End Sub
        Public Function GetIndex(ByVal o As T) As Short
            Return indexes(o)
        End Function
        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                For Each pair As KeyValuePair(Of T, Short) In indexes
                    If pair.Value = Index Then Return pair.Key
                Next
                Throw New IndexOutOfRangeException()
            End Get
        End Property
        Protected Overridable Sub Hook(ByVal o As T)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A control array whose Click is raised with the member that was clicked as sender.
    ''' </summary>
    Public MustInherit Class ClickControlArray(Of T As Control)
        Inherits BaseControlArray(Of T)
        Public Event Click As EventHandler
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
        Protected Overrides Sub Hook(ByVal o As T)
            AddHandler o.Click, AddressOf MemberClick
        End Sub
        ''' <summary>
        ''' Only Click is re-raised for button, label and picture box arrays, and only
        ''' SelectedIndexChanged for combo boxes; the library's arrays forward many more of their
        ''' member controls' events.
        ''' </summary>
        Private Sub MemberClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ClickControlArray(Of Button)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
    Public Class CheckBoxArray
        Inherits BaseControlArray(Of CheckBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
    Public Class ComboBoxArray
        Inherits BaseControlArray(Of ComboBox)
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
        Protected Overrides Sub Hook(ByVal o As ComboBox)
            AddHandler o.SelectedIndexChanged, AddressOf MemberSelectedIndexChanged
        End Sub
        Private Sub MemberSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub
    End Class
    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
    Public Class HScrollBarArray
        Inherits BaseControlArray(Of HScrollBar)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
    Public Class LabelArray
        Inherits ClickControlArray(Of Label)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
    Public Class PictureBoxArray
        Inherits ClickControlArray(Of PictureBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
    Public Class VScrollBarArray
        Inherits BaseControlArray(Of VScrollBar)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
End Namespace
