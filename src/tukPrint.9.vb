Option Strict Off
Option Explicit On

Partial Module tukPrint
	''' <summary>DrawText の寄せ (A4横3分割で使う)。モジュール内に置き、System.Windows.Forms.DrawMode より先に見つかるようにする。</summary>
	Public Enum DrawMode
		AL_LEFT = 0
		AL_CENTER = 1
		AL_RIGHT = 2
	End Enum

	''' <summary>DrawText の寄せ (集計表で使う)</summary>
	Public Enum DrawTextAlignment
		DRAW_LEFT = 0
		DRAW_CENTER = 1
		DRAW_RIGHT = 2
	End Enum

	''' <summary>整数部の桁数 (3,200 なら 4)</summary>
	Public Function getKeta(ByVal v As Single) As Short
		' Fix drops the fraction and Abs the sign: -3,200.7 gives "3200", so 4.
		Return Len(CStr(Fix(Math.Abs(v))))
	End Function

	' Mono の libgdiplus は PageUnit に関わらず文字を装置単位の位置に 96dpi の大きさで描く。
	' そこで Mono ではページを 1mm = 10px のビットマップに描き、その間だけ文字の解像度を 25.4dpi にする。
	Private Declare Function GdipNewInstalledFontCollection Lib "gdiplus" (ByRef fontCollection As IntPtr) As Integer
	Private Declare Sub pango_cairo_font_map_set_resolution Lib "libpangocairo-1.0.so.0" (ByVal fontMap As IntPtr, ByVal dpi As Double)

	''' <summary>
	''' drawPage に1ページを用紙の左上からの mm で描かせ、その戻り値 (総ページ数) を返す。
	''' 印刷の原点は印刷できる範囲の左上なので、印刷では sngLeftMargin/sngTopMargin をその余白だけ負にする。
	''' </summary>
	Friend Function DrawPageMm(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal blnPreview As Boolean, ByVal drawPage As Func(Of Graphics, Short)) As Short
		' PaperSize is in hundredths of an inch and times 0.254 gives mm: 827 becomes about 210.
		Dim sngWidth As Single = e.PageSettings.PaperSize.Width * 0.254F	'用紙の幅と高さ(mm)
		Dim sngHeight As Single = e.PageSettings.PaperSize.Height * 0.254F
		' PaperSize is given upright, so landscape swaps width and height.
		If e.PageSettings.Landscape Then
			sngWidth = e.PageSettings.PaperSize.Height * 0.254F
			sngHeight = e.PageSettings.PaperSize.Width * 0.254F
		End If

		' The shared margins are reset for each page, so preview and Mono draw with none.
		sngLeftMargin = 0 : sngTopMargin = 0
		e.Graphics.PageUnit = GraphicsUnit.Millimeter
		If Type.GetType("Mono.Runtime") Is Nothing Then
			If Not blnPreview Then
				' HardMargin is also in hundredths of an inch.
				sngLeftMargin = -e.PageSettings.HardMarginX * 0.254F
				sngTopMargin = -e.PageSettings.HardMarginY * 0.254F
			End If
			Return drawPage(e.Graphics)
		End If

		' Ten pixels per mm: a 210 mm wide page is 2,100 px.
		Using bmpPage As New Bitmap(CInt(sngWidth * 10), CInt(sngHeight * 10))
			Using g As Graphics = Graphics.FromImage(bmpPage)
				g.Clear(Color.White)
				g.PageUnit = GraphicsUnit.Pixel
				' Scaling by 10 lets drawPage keep working in mm.
				g.ScaleTransform(10, 10)
				SetTextDpi(25.4)
				' Finally restores 96 dpi even if drawPage throws, so text drawn elsewhere keeps
				' its size.
				Try
					' Assigned rather than returned, so the bitmap still gets drawn onto the page
					' after the inner Using ends.
					DrawPageMm = drawPage(g)
				Finally
					SetTextDpi(96)
				End Try
			End Using
			' With PageUnit in mm the bitmap is stretched over the whole paper size.
			e.Graphics.DrawImage(bmpPage, 0, 0, sngWidth, sngHeight)
		End Using
	End Function

	Private Sub SetTextDpi(ByVal dblDpi As Double)
		Dim ptrFonts As IntPtr
		GdipNewInstalledFontCollection(ptrFonts)
		' GpFontCollection の3つ目 (fontset, config の次) が文字を描く pango のフォントマップ
		pango_cairo_font_map_set_resolution(System.Runtime.InteropServices.Marshal.ReadIntPtr(ptrFonts, 2 * IntPtr.Size), dblDpi)
	End Sub

	Public Class Validation
		''' <summary>数値として読めるか</summary>
		Public Shared Function IsDecimal(ByVal x As Object) As Boolean
			' Only IsNumeric, so integers and numeric strings pass too.
			Return IsNumeric(x)
		End Function
	End Class
End Module
