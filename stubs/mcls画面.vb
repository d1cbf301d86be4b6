' Stand-in for cls画面's screen helper (not the real library): works out the preview window's and
' viewer's size and start position for a screen width.
Namespace cls画面

    Public Class mcls画面
        ''' <summary>The screen's width in pixels; 0 takes the screen this runs on.</summary>
        Public Property Pint画面解像度 As Integer
        ''' <summary>0: centred on the screen; 1: at its top left corner.</summary>
        Public Property PintStartPosition As Integer
        Public Property PintFrmWidth As Integer
        Public Property PintFrmHeight As Integer
        Public Property PintVewWidth As Integer
        Public Property PintVewHeight As Integer

        ''' <summary>
        ''' A window nine tenths as high as the screen's working area (at that screen's proportions) and as wide as
        ''' it is high, within the screen; a screen up to 1024 wide gets it at its top left corner.
        ''' </summary>
        Public Sub sub画面Check()
            Dim area = Screen.PrimaryScreen.WorkingArea
            Dim width = If(Pint画面解像度 > 0, Pint画面解像度, area.Width)
            PintFrmHeight = CInt(width * area.Height / area.Width) * 9 \ 10
            PintFrmWidth = Math.Min(width, PintFrmHeight)
            PintStartPosition = If(width <= 1024, 1, 0)
            PintVewWidth = PintFrmWidth - 20
            PintVewHeight = PintFrmHeight - 40
        End Sub
    End Class
End Namespace
