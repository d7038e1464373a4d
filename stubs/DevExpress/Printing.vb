' Stand-in for the DevExpress WinForms controls, which cannot be had here: printing is a renderer,
' so this only keeps what the program draws (bricks, grid rows, page header and footer) and shows
' it as one page in a plain preview window. Nothing is sent to a printer.

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Localization

Namespace DevExpress.XtraPrinting

    Public Enum BorderSide
        None
        All
    End Enum

    Public Enum BrickAlignment
        Near
        Center
        Far
    End Enum

    Public MustInherit Class Brick
        Public Property Rect As RectangleF

        Friend MustOverride Sub Draw(ByVal g As Graphics, ByVal origin As PointF)

        Protected Function Placed(ByVal origin As PointF) As RectangleF
            Return New RectangleF(Rect.X + origin.X, Rect.Y + origin.Y, Rect.Width, Rect.Height)
        End Function
    End Class

    Public Class TextBrick
        Inherits Brick

        Public Sub New(ByVal sides As BorderSide, ByVal borderWidth As Single, ByVal borderColor As Color, ByVal backColor As Color, ByVal foreColor As Color)
            Me.Sides = sides
            Me.BorderWidth = borderWidth
            Me.BorderColor = borderColor
            Me.BackColor = backColor
            Me.ForeColor = foreColor
        End Sub

        Public Property Sides As BorderSide
        Public Property BorderWidth As Single
        Public Property BorderColor As Color
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Text As String = ""
        Public Property Font As Font = SystemFonts.DefaultFont
        Public Property HorzAlignment As HorzAlignment
        Public Property VertAlignment As VertAlignment

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal origin As PointF)
            Dim r = Placed(origin)
            Using back As New SolidBrush(BackColor), fore As New SolidBrush(ForeColor), format As New StringFormat
                format.Alignment = CType(HorzAlignment, StringAlignment)
                format.LineAlignment = CType(VertAlignment, StringAlignment)
                g.FillRectangle(back, r)
                g.DrawString(Text, Font, fore, r, format)
            End Using
            If Sides = BorderSide.All Then
                Using pen As New Pen(BorderColor, BorderWidth)
                    g.DrawRectangle(pen, r.X, r.Y, r.Width, r.Height)
                End Using
            End If
        End Sub
    End Class

    Friend Class ImageBrick
        Inherits Brick

        Public Property Image As Image

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal origin As PointF)
            g.DrawImage(Image, Placed(origin))
        End Sub
    End Class

    ''' <summary>One area of the page: the bricks drawn into it, placed from its top left.</summary>
    Public Class BrickGraphics
        Friend ReadOnly Bricks As New List(Of Brick)

        Friend Sub New(ByVal clientPageSize As SizeF)
            Me.ClientPageSize = clientPageSize
        End Sub

        Public ReadOnly Property ClientPageSize As SizeF

        Public Sub DrawBrick(ByVal brick As Brick)
            Bricks.Add(brick)
        End Sub

        Public Sub DrawImage(ByVal image As Image, ByVal rect As RectangleF)
            Bricks.Add(New ImageBrick With {.Image = image, .Rect = rect})
        End Sub

        Friend ReadOnly Property Height As Single
            Get
                Return If(Bricks.Count = 0, 0, Bricks.Max(Function(b) b.Rect.Bottom))
            End Get
        End Property
    End Class

    Public Class CreateAreaEventArgs
        Inherits EventArgs

        Public Sub New(ByVal graph As BrickGraphics)
            Me.Graph = graph
        End Sub

        Public ReadOnly Property Graph As BrickGraphics
    End Class

    Public Delegate Sub CreateAreaEventHandler(ByVal sender As Object, ByVal e As CreateAreaEventArgs)

    Public Class Link
        Public Event CreateDetailArea As CreateAreaEventHandler

        Friend Overridable Sub CreateArea(ByVal graph As BrickGraphics)
            RaiseEvent CreateDetailArea(Me, New CreateAreaEventArgs(graph))
        End Sub
    End Class

    ''' <summary>Prints a GridControl: its visible columns' captions, its rows and its footer, as text.</summary>
    Public Class PrintableComponentLink
        Inherits Link

        Private Const RowHeight As Single = 18

        Public Property Component As IComponent

        Friend Overrides Sub CreateArea(ByVal graph As BrickGraphics)
            MyBase.CreateArea(graph)
            Dim grid = TryCast(Component, GridControl)
            Dim view = If(grid Is Nothing, Nothing, TryCast(grid.MainView, GridView))
            If view Is Nothing Then Return
            Dim columns = view.VisibleColumns()
            If columns.Count = 0 Then Return
            Dim scale = graph.ClientPageSize.Width / columns.Sum(Function(c) c.Width)
            Dim y As Single = 0
            AddRow(graph, columns, scale, y, columns.Select(Function(c) view.CaptionOf(c)), view.AppearancePrint.HeaderPanel.BackColor)
            For Each row In view.Rows()
                Dim current = row
                AddRow(graph, columns, scale, y, columns.Select(Function(c) view.CellText(current, c)), Color.White)
            Next
            If view.OptionsView.ShowFooter Then AddRow(graph, columns, scale, y, columns.Select(Function(c) view.FooterText(c)), view.AppearancePrint.FooterPanel.BackColor)
        End Sub

        Private Shared Sub AddRow(ByVal graph As BrickGraphics, ByVal columns As List(Of XtraGrid.Columns.GridColumn), ByVal scale As Single, ByRef y As Single, ByVal texts As IEnumerable(Of String), ByVal back As Color)
            Dim x As Single = 0
            Dim i As Integer = 0
            For Each cellText In texts
                Dim width = columns(i).Width * scale
                Dim brick As New TextBrick(BorderSide.All, 1, Color.Black, If(back.IsEmpty, Color.White, back), Color.Black)
                brick.Text = cellText
                ' Every cell prints in Tahoma 9, and nothing else of AppearancePrint or
                ' OptionsPrint is read; DevExpress prints with the view's print appearances when
                ' UsePrintStyles is set.
                brick.Font = New Font("Tahoma", 9)
                brick.Rect = New RectangleF(x, y, width, RowHeight)
                brick.VertAlignment = VertAlignment.Center
                brick.HorzAlignment = If(columns(i).IsNumeric, HorzAlignment.Far, HorzAlignment.Near)
                graph.DrawBrick(brick)
                x += width
                i += 1
            Next
            y += RowHeight
        End Sub
    End Class

    ''' <summary>Up to three texts of a page header or footer: left, centre and right.</summary>
    Public Class PageArea
        Public ReadOnly Property Content As New List(Of String)
        Public Property Font As Font = SystemFonts.DefaultFont
        ''' <summary>
        ''' Only stored in this stub, so texts are always drawn from the top of their area; in
        ''' DevExpress, LineAlignment places them at the top, centre or bottom.
        ''' </summary>
        Public Property LineAlignment As BrickAlignment

        ''' <summary>
        ''' Draws the texts at y, each in its own third of the width (left, centre, right aligned),
        ''' and returns the height of the tallest.
        ''' </summary>
        Friend Function Draw(ByVal g As Graphics, ByVal x As Single, ByVal y As Single, ByVal width As Single) As Single
            Dim height As Single = 0
            For i As Integer = 0 To Math.Min(Content.Count, 3) - 1
                ' The page number and count always read "1 of 1", since this stub renders one
                ' page; DevExpress shows each page's real number.
                Dim text = Content(i).Replace(PreviewLocalizer.PageOfPages, "1 of 1")
                Using format As New StringFormat With {.Alignment = CType(i, StringAlignment)}
                    g.DrawString(text, Font, Brushes.Black, New RectangleF(x + i * width / 3, y, width / 3, 1000), format)
                    height = Math.Max(height, g.MeasureString(text, Font, CInt(width / 3), format).Height)
                End Using
            Next
            Return height + 4
        End Function
    End Class

    Public Class PageHeaderArea
        Inherits PageArea
    End Class

    Public Class PageFooterArea
        Inherits PageArea
    End Class

    Public Class PageHeaderFooter
        Public Sub New(ByVal header As PageHeaderArea, ByVal footer As PageFooterArea)
            Me.Header = header
            Me.Footer = footer
        End Sub

        Public ReadOnly Property Header As PageHeaderArea
        Public ReadOnly Property Footer As PageFooterArea
    End Class

    Public Class PrintingSystem
        Private mPreview As PrintPreviewRibbonFormEx

        ''' <summary>The preview window, made when first asked for.</summary>
        Public ReadOnly Property PreviewRibbonFormEx As PrintPreviewRibbonFormEx
            Get
                If mPreview Is Nothing Then mPreview = New PrintPreviewRibbonFormEx
                Return mPreview
            End Get
        End Property
    End Class

    ''' <summary>A plain window that shows the page as an image.</summary>
    Public Class PrintPreviewRibbonFormEx
        Inherits XtraForm

        Private ReadOnly mPage As New PictureBox With {.SizeMode = PictureBoxSizeMode.AutoSize}

        Public Sub New()
            AutoScroll = True
            BackColor = Color.Gray
            Size = New Size(900, 700)
            StartPosition = FormStartPosition.CenterScreen
            Controls.Add(mPage)
        End Sub

        Public ReadOnly Property RibbonControl As New RibbonControl

        Friend Property Page As Image
            Get
                Return mPage.Image
            End Get
            Set(ByVal value As Image)
                mPage.Image = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraPrinting.Localization

    Public Enum PreviewStringId
        PageFooter_PrintedWith
        PageFooter_PagePageOfTotalPages
    End Enum

    Public Class PreviewLocalizer
        ''' <summary>Where a page or footer text holds this, the page number and count are shown.</summary>
        Friend Const PageOfPages As String = "[Page # of Pages #]"

        Public Shared Function GetString(ByVal id As PreviewStringId) As String
            If id = PreviewStringId.PageFooter_PrintedWith Then Return "Printed with "
            Return PageOfPages
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraPrintingLinks

    ''' <summary>
    ''' Puts its links one under the other on an A4 page (in hundredths of an inch), under the
    ''' marginal header and the page header, with the page footer at the bottom.
    ''' </summary>
    Public Class CompositeLink
        Public Sub New(ByVal printingSystem As PrintingSystem)
            Me.PrintingSystem = printingSystem
        End Sub

        Public ReadOnly Property PrintingSystem As PrintingSystem
        Public Property PaperKind As PaperKind = PaperKind.A4
        Public Property Margins As New Margins
        Public Property Landscape As Boolean
        Public ReadOnly Property Links As New List(Of Link)
        Public Property PageHeaderFooter As Object
        Public Event CreateMarginalHeaderArea As CreateAreaEventHandler

        Public Sub CreateDocument()
            ' PaperKind is never read in this stub, so the page is always A4 and only swapped for
            ' Landscape; DevExpress uses the paper size that PaperKind chooses.
            Dim page As New Size(827, 1169)
            If Landscape Then page = New Size(page.Height, page.Width)
            Dim client As New SizeF(page.Width - Margins.Left - Margins.Right, page.Height - Margins.Top - Margins.Bottom)
            Dim areas As New List(Of BrickGraphics) From {New BrickGraphics(client)}
            RaiseEvent CreateMarginalHeaderArea(Me, New CreateAreaEventArgs(areas(0)))
            For Each link In Links
                areas.Add(New BrickGraphics(client))
                link.CreateArea(areas.Last())
            Next

            ' Everything goes onto one bitmap, so content below the page's bottom edge is cut off;
            ' DevExpress continues it on further pages.
            Dim image As New Bitmap(page.Width, page.Height)
            Using g = Graphics.FromImage(image)
                g.Clear(Color.White)
                Dim headerFooter = TryCast(PageHeaderFooter, PageHeaderFooter)
                Dim y As Single = Margins.Top
                ' In this stub, the marginal header is drawn inside the top margin's edge and
                ' pushes the page header and the links down; in DevExpress it sits within the top
                ' margin of every page.
                areas(0).Bricks.ForEach(Sub(b) b.Draw(g, New PointF(Margins.Left, y)))
                y += areas(0).Height
                If headerFooter IsNot Nothing Then y += headerFooter.Header.Draw(g, Margins.Left, y, client.Width)
                For Each area In areas.Skip(1)
                    Dim top = y
                    area.Bricks.ForEach(Sub(b) b.Draw(g, New PointF(Margins.Left, top)))
                    y += area.Height
                Next
                If headerFooter IsNot Nothing Then headerFooter.Footer.Draw(g, Margins.Left, page.Height - Margins.Bottom, client.Width)
            End Using
            PrintingSystem.PreviewRibbonFormEx.Page = image
        End Sub

        Public Sub ShowRibbonPreviewDialog(ByVal lookAndFeel As UserLookAndFeel)
            ' lookAndFeel is ignored, and the window only shows the page image; the DevExpress
            ' ribbon preview also offers commands such as printing and export.
            PrintingSystem.PreviewRibbonFormEx.ShowDialog()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Class RibbonPageGroup
        Public Property Visible As Boolean = True
    End Class

    Public Class RibbonPage
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup) From {New RibbonPageGroup}
    End Class

    ''' <summary>The preview window's ribbon: one page with one group, shown as nothing.</summary>
    Public Class RibbonControl
        Public ReadOnly Property Pages As New List(Of RibbonPage) From {New RibbonPage}
    End Class

End Namespace
