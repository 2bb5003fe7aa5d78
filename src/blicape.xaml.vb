''' <summary>
''' The slide: a borderless, transparent WPF window over FrmFundo that shows the hymn stanza or
''' Bible verse in Sombra. FrmMonitor sets its text, size, colours, outline, alignment and opacity.
''' </summary>
Public Class blicape

End Class
