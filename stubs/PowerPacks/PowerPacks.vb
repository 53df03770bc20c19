' Stands in for Microsoft's Visual Basic PowerPacks, which no registry here serves: only the members
' that the program calls. The container draws its shapes and keeps its Region to their outlines, so
' that it covers nothing but them.

Public Enum FillStyle
    ''' <summary>
    ''' Only Transparent and Solid exist here; the PowerPacks FillStyle also offers hatch patterns,
    ''' which this stub cannot draw.
    ''' </summary>
    Transparent
    Solid
End Enum

Public Class ShapeContainer
    Inherits Control

    Private ReadOnly shapeListe As New ShapeCollection(Me)

    Public ReadOnly Property Shapes() As ShapeCollection
        Get
            Return shapeListe
        End Get
    End Property

    ''' <summary>
    ''' Called by a shape when it moves, changes size, colour or visibility.
    ''' </summary>
    Friend Sub Aktualisieren()
        Dim umrisse As New GraphicsPath()
        For Each form As Shape In shapeListe
            If form.Visible Then
                umrisse.AddPath(form.Umriss(), False)
            End If
        Next
        Region = New Region(umrisse)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each form As Shape In shapeListe
            If form.Visible Then
                form.Zeichnen(e.Graphics)
            End If
        Next
    End Sub
End Class

Public Class ShapeCollection
    Inherits System.Collections.ObjectModel.Collection(Of Shape)

    Private ReadOnly container As ShapeContainer

    Friend Sub New(ByVal besitzer As ShapeContainer)
        container = besitzer
    End Sub

    Public Sub AddRange(ByVal formen() As Shape)
        For Each form As Shape In formen
            Add(form)
        Next
    End Sub

    ''' <summary>
    ''' Only insertion is hooked here: a removed shape keeps its Parent and the region is not
    ''' rebuilt, whereas PowerPacks detaches a shape when it leaves the collection.
    ''' </summary>
    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        MyBase.InsertItem(index, item)
        item.Parent = container
        container.Aktualisieren()
    End Sub
End Class

Public MustInherit Class Shape
    Private ort As Point
    Private groesse As Size
    Private sichtbar As Boolean = True
    Private fuellFarbe As Color = Color.Transparent
    Private fuellStil As FillStyle = FillStyle.Transparent
    Private randFarbe As Color = Color.Black

    Public Property Name As String
    Public Property BackColor As Color
    Public Property FillGradientColor As Color
    Public Property SelectionColor As Color
    Friend Property Parent As ShapeContainer

    Public Property Location() As Point
        Get
            Return ort
        End Get
        Set(ByVal value As Point)
            ort = value
            Geaendert()
        End Set
    End Property

    Public Property Size() As Size
        Get
            Return groesse
        End Get
        Set(ByVal value As Size)
            groesse = value
            Geaendert()
        End Set
    End Property

    ''' <summary>
    ''' Read-only here, so only Size changes the width and height, while in PowerPacks Width and
    ''' Height can be set as well.
    ''' </summary>
    Public ReadOnly Property Width() As Integer
        Get
            Return groesse.Width
        End Get
    End Property

    Public ReadOnly Property Height() As Integer
        Get
            Return groesse.Height
        End Get
    End Property

    Public Property Visible() As Boolean
        Get
            Return sichtbar
        End Get
        Set(ByVal value As Boolean)
            sichtbar = value
            Geaendert()
        End Set
    End Property

    Public Property FillColor() As Color
        Get
            Return fuellFarbe
        End Get
        Set(ByVal value As Color)
            fuellFarbe = value
            Geaendert()
        End Set
    End Property

    Public Property FillStyle() As FillStyle
        Get
            Return fuellStil
        End Get
        Set(ByVal value As FillStyle)
            fuellStil = value
            Geaendert()
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return randFarbe
        End Get
        Set(ByVal value As Color)
            randFarbe = value
            Geaendert()
        End Set
    End Property

    Private Sub Geaendert()
        If Parent IsNot Nothing Then
            Parent.Aktualisieren()
        End If
    End Sub

    Friend MustOverride Function Umriss() As GraphicsPath

    Friend Sub Zeichnen(ByVal g As Graphics)
        Using umrissPfad As GraphicsPath = Umriss()
            If FillStyle = FillStyle.Solid Then
                Using pinsel As New SolidBrush(FillColor)
                    g.FillPath(pinsel, umrissPfad)
                End Using
            End If
            Using stift As New Pen(BorderColor)
                g.DrawPath(stift, umrissPfad)
            End Using
        End Using
    End Sub
End Class

Public Class OvalShape
    Inherits Shape

    Friend Overrides Function Umriss() As GraphicsPath
        Umriss = New GraphicsPath()
        Umriss.AddEllipse(New Rectangle(Location, Size))
    End Function
End Class
