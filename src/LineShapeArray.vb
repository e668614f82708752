Option Strict On

Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports Microsoft.VisualBasic.Compatibility

<ProvideProperty("Index", GetType(Microsoft.VisualBasic.PowerPacks.LineShape))> _
Friend Class LineShapeArray
    Inherits Microsoft.VisualBasic.Compatibility.VB6.BaseControlArray
    Implements IExtenderProvider

    Public Event Click As System.EventHandler

    Public Sub New()
    End Sub

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    ''' <summary>
    ''' Any target that is not a LineShape falls through and returns False, so only line shapes get
    ''' the Index property.
    ''' </summary>
    Public Function CanExtend(ByVal Target As Object) As Boolean Implements IExtenderProvider.CanExtend
        If TypeOf Target Is Microsoft.VisualBasic.PowerPacks.LineShape Then
            Return MyBase.BaseCanExtend(Target)
        End If
    End Function

    Public Function GetIndex(ByVal o As Microsoft.VisualBasic.PowerPacks.LineShape) As Short
        Return MyBase.BaseGetIndex(o)
    End Function

    Public Sub SetIndex(ByVal o As Microsoft.VisualBasic.PowerPacks.LineShape, ByVal Index As Short)
        MyBase.BaseSetIndex(o, Index, False)
    End Sub

    Public Function ShouldSerializeIndex(ByVal o As Microsoft.VisualBasic.PowerPacks.LineShape) As Boolean
        Return MyBase.BaseShouldSerializeIndex(o)
    End Function

    Public Sub ResetIndex(ByVal o As Microsoft.VisualBasic.PowerPacks.LineShape)
        MyBase.BaseResetIndex(o)
    End Sub

    Public Sub Load(ByVal Index As Short)
        MyBase.Load(Index)
        ' The new element joins the Shapes collection of element 0's parent, so element 0 must be
        ' loaded and placed in a container first.
        CType(Me(0), Microsoft.VisualBasic.PowerPacks.Shape).Parent.Shapes.Add(CType(Me(Index), Microsoft.VisualBasic.PowerPacks.Shape))
    End Sub

    Public Sub Unload(ByVal Index As Short)
        ' Removal from the container comes first, while Me(Index) can still be looked up.
        CType(Me(0), Microsoft.VisualBasic.PowerPacks.Shape).Parent.Shapes.Remove(CType(Me(Index), Microsoft.VisualBasic.PowerPacks.Shape))
        MyBase.Unload(Index)
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Short) As Microsoft.VisualBasic.PowerPacks.LineShape
        Get
            Item = CType(MyBase.BaseGetItem(Index), Microsoft.VisualBasic.PowerPacks.LineShape)
        End Get
    End Property

    Protected Overrides Sub HookUpControlEvents(ByVal o As Object)
        Dim ctl As Microsoft.VisualBasic.PowerPacks.LineShape = CType(o, Microsoft.VisualBasic.PowerPacks.LineShape)
        ' ClickEvent holds only the handlers attached so far; an element hooked before a handler
        ' is added never gets that handler.
        If Not IsNothing(ClickEvent) Then
            AddHandler ctl.Click, ClickEvent
        End If
    End Sub

    Protected Overrides Function GetControlInstanceType() As System.Type
        Return GetType(Microsoft.VisualBasic.PowerPacks.LineShape)
    End Function
End Class
