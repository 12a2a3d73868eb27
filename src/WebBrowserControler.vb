''' <summary>
''' ブラウザのダウンロード制御フラグ（画像を読み込むかどうかなど）。
''' </summary>
<Flags()> _
Public Enum DLCTL As Integer
    DLIMAGES = &H10
End Enum

''' <summary>
''' WebBrowser4 のダウンロード制御フラグを保持する。画像表示で始まる。
''' </summary>
Public Class WebBrowserControler
    Private ReadOnly browser As WebBrowser

    ''' <summary>
    ''' Starts with only the DLIMAGES bit (&amp;H10) set; callers change it as a bit mask, adding or
    ''' clearing bits.
    ''' </summary>
    Public Property DlControl As DLCTL = DLCTL.DLIMAGES

    Public Sub New(ByVal browser As WebBrowser)
        Me.browser = browser
    End Sub
End Class
