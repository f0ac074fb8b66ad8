' Stand-in for Tulpep.NotificationWindow.PopupNotifier (not served): Popup appends the title and
' text to popup.txt in the folder named by appSettings "PastaNotificacoes" (default: notificacoes/
' beside the program), so a run can be read back.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Tulpep.NotificationWindow
    Public Class PopupNotifier
        Public Property TitleText As String = ""
        Public Property ContentText As String = ""
        Public Property IsRightToLeft As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property ShowGrip As Boolean
        Public Property Image As Image
        Public Property ImageSize As Size
        Public Property ImagePadding As Padding
        Public Property BodyColor As Color
        Public Property TitleColor As Color
        Public Property ContentColor As Color
        Public Property ContentHoverColor As Color
        Public Property BorderColor As Color
        Public Property TitleFont As Font = SystemFonts.CaptionFont
        Public Property ContentFont As Font = SystemFonts.MessageBoxFont
        Public Property HeaderHeight As Integer
        Public Property Delay As Integer

        Public Sub Popup()
            Dim cDir = If(System.Configuration.ConfigurationManager.AppSettings("PastaNotificacoes"), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "notificacoes"))
            IO.Directory.CreateDirectory(cDir)
            IO.File.AppendAllText(IO.Path.Combine(cDir, "popup.txt"), $"{Now:yyyy-MM-dd HH:mm:ss} {TitleText}{vbCrLf}{ContentText}{vbCrLf}")
        End Sub
    End Class
End Namespace
