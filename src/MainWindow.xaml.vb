' Drags the window with the left mouse button and closes it on a button click.
Imports System.Windows
Imports System.Windows.Input
Public Class MainWindow
    Private Sub Window_MouseLeftButtonDown(sender As Object, e As MouseButtonEventArgs)
        ' DragMove works only while the left button is held, which this mouse-down handler
        ' ensures.
        Me.DragMove()
    End Sub
    Private Sub Button_Click(sender As Object, e As RoutedEventArgs)
        Me.Close()
    End Sub
End Class
