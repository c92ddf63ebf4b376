' Holds the form's shared field state plus the designer-style constructor and component disposal.
Imports System.IO

Partial Public Class WebBrowser
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim Init As Boolean = False
    ''' <summary>
    ''' VB array bounds are inclusive, so Map holds 15 strings, indexes 0 through 14.
    ''' </summary>
    Dim Map(14) As String
    ''' <summary>
    ''' A 225-by-3 table, first index 0 to 224, second 0 to 2.
    ''' </summary>
    Dim imgs(224, 2) As String
    Dim map2Geladen As Boolean = False
    Dim Stoppen As Boolean = False
    Dim MapType As String = "G_NORMAL_MAP"
    Public Googlekey As String = "http://maps.google.com/maps?file=api&amp;v=2.x&amp;key=YOUR_API_KEY"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes base disposal run even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
