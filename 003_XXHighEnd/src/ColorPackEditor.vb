' Paints a small preview swatch for a ColorPack value in a property grid. It reports painting as
' supported, then takes the pack from ReturnAttributColorPack when the edited object is a
' CrystalHDRoperties, or from the edited value otherwise. The swatch is filled with either a
' vertical Light-to-Dark gradient or an off-center radial one, then outlined in the pack's Border
' color.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.ServiceProcess

Imports System.IO.Ports
Imports System.IO
Imports System.ComponentModel


Public NotInheritable Class ColorPackEditor
  Inherits System.Drawing.Design.UITypeEditor

  ''' <summary>
  ''' Returning True for every context makes the grid call PaintValue for each value it shows.
  ''' </summary>
  Public Overloads Overrides Function GetPaintValueSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean

    Return True

  End Function


  Public Overrides Sub PaintValue(ByVal e As System.Drawing.Design.PaintValueEventArgs)

    Dim ColorPack As XXHighEnd.ColorPack

    If TypeOf e.Context.Instance Is CrystalHDRype.CrystalHDRoperties Then

      ColorPack = ReturnAttributColorPack()

    Else

      ColorPack = e.Value

    End If

    Using hPen As Pen = New Pen(DirectCast(ColorPack, XXHighEnd.ColorPack).Border)

      Using Path As New GraphicsPath

        Path.AddRectangle(e.Bounds)

        ' The linear fill is used when the shared bar's value is Background, or when the
        ' instance's MyColorPackMode is Background or Border.
        If (Not XXHighEnd.CPack.Bar Is Nothing AndAlso CType(XXHighEnd.CPack.Bar, XXHighEnd.GradientTrackBar).Value = CPack.Background) OrElse CType(e.Context.Instance, gTrackBar).MyColorPackMode = CPack.Background OrElse CType(e.Context.Instance, gTrackBar).MyColorPackMode = CPack.Border Then

          Using hBrush As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(Path.GetBounds(), DirectCast(ColorPack, XXHighEnd.ColorPack).Light, DirectCast(ColorPack, XXHighEnd.ColorPack).Dark, LinearGradientMode.Vertical)

            e.Graphics.FillPath(hBrush, Path)

          End Using

        Else

          Using hBrush As New PathGradientBrush(Path)
            hBrush.SurroundColors = New Color() {DirectCast(ColorPack, XXHighEnd.ColorPack).Light}
            hBrush.CenterColor = DirectCast(ColorPack, XXHighEnd.ColorPack).Dark
            Dim Location As PointF
            ' Shifting the center 20 pixels left, with FocusScales (0,0), puts Dark at a single
            ' off-center point that fades to Light at the edges.
            Location = New PointF(hBrush.CenterPoint.X - 20, hBrush.CenterPoint.Y - 0)
            hBrush.CenterPoint = Location
            Location = New PointF(0, 0)
            hBrush.FocusScales = Location

            e.Graphics.FillPath(hBrush, Path)
          End Using

        End If

        ' Insetting the outline by one pixel on each side keeps the pen inside the swatch bounds.
        e.Graphics.DrawRectangle(hPen, e.Bounds.X + 1, e.Bounds.Y + 1, e.Bounds.Width - 2, e.Bounds.Height - 2)

      End Using

    End Using

  End Sub 'PaintValue


End Class
