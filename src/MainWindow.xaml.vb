' Each button handler in the main window opens one fixed external address through Process.Start,
' leaving the shell to pick the program registered for that address's scheme.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Diagnostics

Partial Public Class MainWindow
    ''' <summary>
    ''' Bound in code through Handles on the Connect control, unlike the other handlers, which carry
    ''' no Handles clause.
    ''' </summary>
    Private Sub Connect_Click(sender As Object, e As RoutedEventArgs) Handles Connect.Click
        Process.Start("http://cfx.re/join/example")

    End Sub

    Private Sub Button_Click(sender As Object, e As RoutedEventArgs)
        Process.Start("https://servers.fivem.net/servers/detail/example")
    End Sub

    Private Sub Button_Click_1(sender As Object, e As RoutedEventArgs)
        Process.Start("https://community.example/forum/index.php?forum/98-gta-5-roleplay-fivem/")
    End Sub

    Private Sub Button_Click_2(sender As Object, e As RoutedEventArgs)
        Process.Start("https://www.youtube.com/channel/UCexamplechannel0000000000")
    End Sub

    Private Sub Button_Click_3(sender As Object, e As RoutedEventArgs)
        ' Process.Start throws Win32Exception when no program handles the ts3server scheme.
        Try
            Process.Start("ts3server://ts.community.example")
        Catch ex As System.ComponentModel.Win32Exception
            ' Only Win32Exception is caught, so any other failure from Process.Start still
            ' propagates out of the click handler.
            MessageBox.Show("TeamSpeak 3 is needed to join the voice server.", "Launcher")
        End Try
    End Sub

    Private Sub Button_Click_4(sender As Object, e As RoutedEventArgs)
        Process.Start("https://discord.gg/exampleinvite")
    End Sub

    Private Sub Button_Click_5(sender As Object, e As RoutedEventArgs)
        Process.Start("https://www.twitch.tv/example_community")
    End Sub
End Class
