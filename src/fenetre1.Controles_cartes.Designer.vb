Partial Public Class fenetre1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are WithEvents, so methods of this class can bind to their events with a
    ''' Handles clause. Assigning a new control to a field moves those handlers to the new control,
    ''' and setting it to Nothing detaches them. Renaming a field breaks every Handles clause that
    ''' names it. Friend access lets any code in the assembly reach these controls, not only this
    ''' form.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button12h As System.Windows.Forms.Button
    Friend WithEvents Button48H As System.Windows.Forms.Button
    Friend WithEvents Button42H As System.Windows.Forms.Button
    Friend WithEvents Button36H As System.Windows.Forms.Button
    Friend WithEvents Button30H As System.Windows.Forms.Button
    Friend WithEvents Button24H As System.Windows.Forms.Button
    Friend WithEvents Button18H As System.Windows.Forms.Button
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A WebBrowser wraps an ActiveX control. It must be created and used on a single-threaded
    ''' apartment thread, so touch it only from the UI thread.
    ''' </summary>
    Friend WithEvents WebBrowser14 As System.Windows.Forms.WebBrowser
    Friend WithEvents actualisation32 As System.Windows.Forms.Button
    Friend WithEvents Button_mail32 As System.Windows.Forms.Button
    Friend WithEvents actualisation33 As System.Windows.Forms.Button
    Friend WithEvents Button_mail33 As System.Windows.Forms.Button
    Friend WithEvents heureH As System.Windows.Forms.Label
    Friend WithEvents Label_previsionspour As System.Windows.Forms.Label
    Friend WithEvents Control_animation2 As System.Windows.Forms.Button
    Friend WithEvents Aide0 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip_explication As System.Windows.Forms.ToolTip
    Friend WithEvents Aide2 As System.Windows.Forms.PictureBox
    Friend WithEvents Aide1 As System.Windows.Forms.PictureBox
    Friend WithEvents Aide4 As System.Windows.Forms.PictureBox
    Friend WithEvents Aide3 As System.Windows.Forms.PictureBox
    Friend WithEvents Copyright1 As System.Windows.Forms.Label
    Friend WithEvents Voir_rapport1 As System.Windows.Forms.Button
    Friend WithEvents voir_rapport2 As System.Windows.Forms.Button
    Friend WithEvents Control_animation3 As System.Windows.Forms.Button
    Friend WithEvents actualisation34 As System.Windows.Forms.Button
    Friend WithEvents Button_mail11 As System.Windows.Forms.Button
    Friend WithEvents Button_mail10 As System.Windows.Forms.Button
    Friend WithEvents webtexte11 As System.Windows.Forms.Label
    Friend WithEvents webtexte10 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar11 As System.Windows.Forms.ProgressBar
    Friend WithEvents actualisation11 As System.Windows.Forms.Button
    Friend WithEvents actualisation10 As System.Windows.Forms.Button
    Friend WithEvents Control_fixe2 As System.Windows.Forms.Button
    Friend WithEvents Control_fixe1 As System.Windows.Forms.Button
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser8 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser81 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser10 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser101 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser13 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser131 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
