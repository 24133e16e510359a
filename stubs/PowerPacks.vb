' Stand-in for Microsoft.VisualBasic.PowerPacks (Visual Basic Power Packs), which can't be had here.
' ShapeContainer draws its RectangleShapes as filled, bordered rectangles; PrintForm.Print renders
' the form and, with no printer here, writes the image to a PNG file in the documents folder.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum FillStyle
        Transparent = 0
        Solid = 1
    End Enum

    ''' <summary>A control that the shapes of a form or container are drawn on.</summary>
    Public Class ShapeContainer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly mShapes As New ShapeCollection(Me)

        Public Sub New()
            MyBase.New()
            Dock = System.Windows.Forms.DockStyle.Fill
            SetStyle(System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer Or System.Windows.Forms.ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Shapes() As ShapeCollection
            Get
                Return mShapes
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In mShapes
                item.Draw(e.Graphics)
            Next
        End Sub

    End Class

    Public NotInheritable Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly mOwner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            mOwner = owner
        End Sub

        Public Sub AddRange(ByVal shapes() As Shape)
            For Each item As Shape In shapes
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = mOwner
            mOwner.Invalidate()
        End Sub

    End Class

    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Private mParent As ShapeContainer

        Public Property Name() As String

        Public Property Parent() As ShapeContainer
            Get
                Return mParent
            End Get
            Set(ByVal value As ShapeContainer)
                mParent = value
                Invalidate()
            End Set
        End Property

        Public Sub Invalidate()
            If mParent IsNot Nothing Then mParent.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(ByVal g As System.Drawing.Graphics)

    End Class

    Public Class RectangleShape
        Inherits Shape

        Private mBounds As New System.Drawing.Rectangle(0, 0, 75, 23)
        Private mFillColor As System.Drawing.Color = System.Drawing.Color.Black
        Private mFillStyle As FillStyle = FillStyle.Transparent
        Private mBorderColor As System.Drawing.Color = System.Drawing.SystemColors.WindowText
        Private mBorderWidth As Integer = 1

        Public Property Location() As System.Drawing.Point
            Get
                Return mBounds.Location
            End Get
            Set(ByVal value As System.Drawing.Point)
                mBounds.Location = value
                Invalidate()
            End Set
        End Property

        Public Property Size() As System.Drawing.Size
            Get
                Return mBounds.Size
            End Get
            Set(ByVal value As System.Drawing.Size)
                mBounds.Size = value
                Invalidate()
            End Set
        End Property

        Public Property FillColor() As System.Drawing.Color
            Get
                Return mFillColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                mFillColor = value
                Invalidate()
            End Set
        End Property

        Public Property FillStyle() As FillStyle
            Get
                Return mFillStyle
            End Get
            Set(ByVal value As FillStyle)
                mFillStyle = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor() As System.Drawing.Color
            Get
                Return mBorderColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                mBorderColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderWidth() As Integer
            Get
                Return mBorderWidth
            End Get
            Set(ByVal value As Integer)
                mBorderWidth = value
                Invalidate()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As System.Drawing.Graphics)
            If mFillStyle = FillStyle.Solid Then
                Using brush As New System.Drawing.SolidBrush(mFillColor)
                    g.FillRectangle(brush, mBounds)
                End Using
            End If
            If mBorderWidth > 0 Then
                Using pen As New System.Drawing.Pen(mBorderColor, mBorderWidth)
                    g.DrawRectangle(pen, mBounds)
                End Using
            End If
        End Sub

    End Class

End Namespace

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    ''' <summary>Prints an image of a form. No printer here: Print writes the image to a file.</summary>
    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New()
            container.Add(Me)
        End Sub

        Public Property Form() As System.Windows.Forms.Form

        Public Property DocumentName() As String = "document"

        ''' <summary>The file written; when empty, DocumentName.png in the documents folder.</summary>
        Public Property PrintFileName() As String

        ''' <summary>Renders the form's client area as it shows on screen and writes it as a PNG image.</summary>
        Public Sub Print()
            Dim fileName As String = PrintFileName
            If String.IsNullOrEmpty(fileName) Then
                fileName = System.IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments), DocumentName & ".png")
            End If
            Dim area As System.Drawing.Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            Form.Update()
            Using image As New System.Drawing.Bitmap(area.Width, area.Height)
                Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(image)
                    g.CopyFromScreen(area.Location, System.Drawing.Point.Empty, area.Size)
                End Using
                image.Save(fileName, System.Drawing.Imaging.ImageFormat.Png)
            End Using
        End Sub

    End Class

End Namespace
