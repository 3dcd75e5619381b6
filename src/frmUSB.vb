Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB bounds are inclusive, so each buffer holds 65 bytes, indices 0 to 64.
    ''' </summary>
    Dim BufferIn(64) As Byte
    Dim BufferOut(64) As Byte
    Dim counterwind3(100000)
    Public btByte(4) As Byte
    Dim myStopwatch As New Stopwatch
    Dim elapsed As TimeSpan = myStopwatch.Elapsed
    Dim Bm As Bitmap = Nothing
    Dim PictureScale As Single = 1.0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmUSB_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        myStopwatch.Start()
        HIDDLLInterface.ConnectToHID(Me)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form is released even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
End Class
