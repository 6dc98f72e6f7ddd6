' Stand-in for the VB6 compatibility library's control arrays, which cannot be had here:
' only the members that UsbGPIOM calls. Each array numbers its controls and raises the
' events its callers handle for every control in it, with that control as the sender.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly IndexOf As New Dictionary(Of T, Short)
        Private ReadOnly ControlAt As New Dictionary(Of Short, T)

        Protected Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return ControlAt(Index)
            End Get
        End Property

        Public Sub SetIndex(ByVal Ctl As T, ByVal Index As Short)
            IndexOf(Ctl) = Index
            ControlAt(Index) = Ctl
            HookUpEvents(Ctl)
        End Sub

        Public Function GetIndex(ByVal Ctl As T) As Short
            Return IndexOf(Ctl)
        End Function

        Protected Overridable Sub HookUpEvents(ByVal Ctl As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Event MouseDown As MouseEventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        ''' <summary>
        ''' Only MouseDown is relayed in this stub; the library's LabelArray also raises Click and
        ''' the label's other events.
        ''' </summary>
        Protected Overrides Sub HookUpEvents(ByVal Ctl As Label)
            AddHandler Ctl.MouseDown, Sub(sender, e) RaiseEvent MouseDown(sender, e)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)

        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpEvents(ByVal Ctl As RadioButton)
            AddHandler Ctl.CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    ''' <summary>
    ''' No events are relayed in this stub, unlike the library's TextBoxArray, which raises
    ''' TextChanged and others.
    ''' </summary>
    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

End Namespace
