' Stand-in for Microsoft.VisualBasic.PowerPacks (the line shapes the forms draw): only the members the
' forms' designers use. A ShapeContainer paints each visible LineShape from (X1,Y1) to (X2,Y2).
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property Anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly contenedor As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            contenedor = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
            contenedor.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly lista As ShapeCollection

        Public Sub New()
            lista = New ShapeCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return lista
            End Get
        End Property

        ' The container is the canvas behind its parent's other controls (the designers add some
        ' controls after it, e.g. the buttons of Principal2's TabPage7 and TabPage24).
        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then
                AddHandler Parent.ControlAdded, Sub() SendToBack()
                SendToBack()
            End If
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In lista
                Dim linea As LineShape = TryCast(s, LineShape)
                If linea IsNot Nothing AndAlso linea.Visible Then
                    Using lapiz As New Pen(linea.BorderColor, linea.BorderWidth)
                        e.Graphics.DrawLine(lapiz, linea.X1, linea.Y1, linea.X2, linea.Y2)
                    End Using
                End If
            Next
        End Sub
    End Class

End Namespace
