Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' Gives the print code under Mono what Windows gives it. Mono leaves PrintableArea empty, its
''' printer Graphics counts in points and draws no string in a layout rectangle unless the page
''' unit is points, its preview draws every page on portrait paper, and its DrawToBitmap leaves
''' out a panel's child controls. On Windows nothing here changes the page.
''' </summary>
Friend Module Druckseite

    ''' <summary>
    ''' Called first in each PrintPage handler.
    ''' </summary>
    Friend Sub Druckseite_einrichten(sender As Object, e As PrintPageEventArgs)
        Dim Einstellungen As PageSettings = CType(sender, PrintDocument).DefaultPageSettings
        ' As on Windows: the paper in portrait, whatever the Landscape setting.
        If Einstellungen.PrintableArea.IsEmpty Then
            GetType(PageSettings).GetField("printableArea", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Einstellungen, New RectangleF(0, 0, Einstellungen.PaperSize.Width, Einstellungen.PaperSize.Height))
        End If
        ' Only Mono's printer Graphics has no visible area; the preview draws into bitmaps. Mono
        ' keeps one Graphics for all pages, so the scale is set, not added.
        If e.Graphics.VisibleClipBounds.IsEmpty Then
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        End If
    End Sub

    ''' <summary>
    ''' Called for each page before it is started. Mono's preview draws a page into a bitmap of the
    ''' paper in portrait, also when the page is landscape; it is given the paper turned.
    ''' </summary>
    Friend Sub Vorschauseite_einrichten(sender As Object, e As QueryPageSettingsEventArgs)
        Dim Papier As PaperSize = e.PageSettings.PaperSize
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso e.PageSettings.Landscape AndAlso CType(sender, PrintDocument).PrintController.IsPreview Then
            e.PageSettings.PaperSize = New PaperSize(Papier.PaperName, Papier.Height, Papier.Width)
        End If
    End Sub

    ''' <summary>
    ''' Draws the child controls of a panel over its image at Ziel, under Mono only: labels and
    ''' text fields as their text, the others as their own image with their children.
    ''' </summary>
    Friend Sub Kinder_zeichnen(Panel As Control, g As Graphics, Ziel As RectangleF)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        Dim Zustand As Drawing2D.GraphicsState = g.Save()
        g.TranslateTransform(Ziel.X, Ziel.Y)
        g.ScaleTransform(CSng(Ziel.Width / Panel.Width), CSng(Ziel.Height / Panel.Height))
        ' The first control of the collection lies on top, so the last one is drawn first.
        For i As Integer = Panel.Controls.Count - 1 To 0 Step -1
            Dim Kind As Control = Panel.Controls(i)
            If Not Kind.Visible Then Continue For
            If TypeOf Kind Is Label Or TypeOf Kind Is ComboBox Or TypeOf Kind Is DateTimePicker Or TypeOf Kind Is TextBoxBase Then
                Dim Ausrichtung As String = If(TypeOf Kind Is Label, CType(Kind, Label).TextAlign.ToString, "MiddleLeft")
                Dim Format As New StringFormat(StringFormatFlags.NoWrap Or StringFormatFlags.NoClip)
                Format.Alignment = If(Ausrichtung.EndsWith("Right"), StringAlignment.Far, If(Ausrichtung.EndsWith("Center"), StringAlignment.Center, StringAlignment.Near))
                Format.LineAlignment = If(Ausrichtung.StartsWith("Top"), StringAlignment.Near, If(Ausrichtung.StartsWith("Bottom"), StringAlignment.Far, StringAlignment.Center))
                g.FillRectangle(New SolidBrush(Kind.BackColor), Kind.Bounds)
                g.DrawString(Kind.Text, Kind.Font, New SolidBrush(Kind.ForeColor), Kind.Bounds, Format)
            Else
                Dim Bild As New Bitmap(Kind.Width, Kind.Height)
                Kind.DrawToBitmap(Bild, New Rectangle(0, 0, Kind.Width, Kind.Height))
                g.DrawImage(Bild, Kind.Bounds)
                Kinder_zeichnen(Kind, g, Kind.Bounds)
            End If
        Next
        g.Restore(Zustand)
    End Sub
End Module
