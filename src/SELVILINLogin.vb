' Declares the controls and member state of a Windows Forms login form, along with three Win32
' functions imported through platform invoke. The WithEvents controls let handler methods
' subscribe through Handles clauses, and the plain fields hold identity, download, update,
' directory and mouse-position values for the rest of the class.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SELVILINLogin
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents, assigning a different control to one of them moves its
    ''' Handles-clause handlers to the new instance.
    ''' </summary>
    Friend WithEvents PictureBox57 As PictureBox
    Friend WithEvents PictureBox58 As PictureBox
    Friend WithEvents Button10 As Button
    Friend WithEvents PictureBox60 As PictureBox
    Friend WithEvents PictureBox62 As PictureBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents PictureBox64 As PictureBox
    Friend WithEvents PictureBox65 As PictureBox
    Friend WithEvents PictureBox66 As PictureBox
    Friend WithEvents PictureBox68 As PictureBox
    Friend WithEvents PictureBox69 As PictureBox
    Friend WithEvents PictureBox70 As PictureBox
    Friend WithEvents PictureBox71 As PictureBox
    Friend WithEvents PictureBox72 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox43 As PictureBox
    Friend WithEvents PictureBox55 As PictureBox
    Friend WithEvents Button5 As Button
    Friend WithEvents Label15 As Label

    Public code As Code
    Private download As Download
    Private helper As Helper
    Private IsFormBeingDragged As Boolean
    Private MouseDownX As Integer
    Private MouseDownY As Integer
    Public UID As String
    Public RoleNumber As String
    ''' <summary>
    ''' Fonts loaded here are visible only to this process, unlike fonts added through
    ''' AddFontResource, which registers them for the whole session.
    ''' </summary>
    Private pfc As System.Drawing.Text.PrivateFontCollection
    Public gamedownloading As String
    Private UpdateName As String
    Private UpdateNum As String
    Private Lines As String()
    Private count As Integer
    Private Dir1 As String
    Private Dir2 As String
    Private Dir3 As String
    Private Dir4 As String
    Private Dir5 As String
    Private Dir6 As String
    Private Dir7 As String
    Private Dir8 As String
    Private Dir9 As String
    Private wx As System.Net.WebClient
    Private myProcess As Object
    Private txtFolderPath As Object

    Property MTaskList As Object
    Property Label43 As Object
    Property TextBoxFilePath As Object

    ''' <summary>
    ''' Returns the number of fonts added from the file, so zero means nothing was loaded.
    ''' </summary>
    <DllImport("gdi32", EntryPoint:="AddFontResource")>
    Public Shared Function AddFontResource(ByVal lpFileName As String) As Integer
    End Function

    ''' <summary>
    ''' Sends the message synchronously and returns after the target window has processed it; what
    ''' the return value means depends on Msg.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Public Shared Function SendMessage(ByVal hWnd As Integer, ByVal Msg As UInteger, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    ''' <summary>
    ''' Returns nonzero on success; SetLastError makes the failure code readable through
    ''' Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="WriteProfileString", SetLastError:=True)>
    Public Shared Function WriteProfileString(ByVal lpszSection As String, ByVal lpszKeyName As String, ByVal lpszString As String) As Integer
    End Function
End Class
