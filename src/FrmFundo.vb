''' <summary>
''' The projection screen's background: the theme picture (IMG) over the background video (VIDEO),
''' the video player (vid) over both when FrmVideo shows it, and the scrolling notice (Panel1 with
''' lblTEXTO) along the bottom edge. The WPF slide (blicape) shows the text over this window.
''' </summary>
Public Class FrmFundo

End Class
