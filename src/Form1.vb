' Holds the state and lifetime plumbing of a Windows Forms window. It imports the Win32 tick
' counter and declares seven parallel sets of counters and hour, minute and second bytes, plus
' eight untyped coefficients, flags and event-bound buttons. Construction builds the base form,
' then the designer controls, and disposal releases the component container before the base form.
Imports System
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    ''' <summary>
    ''' Win32 GetTickCount gives milliseconds since Windows started. Windows keeps the count in 32
    ''' bits, so it wraps to zero after about 49.7 days, and the difference of two readings is
    ''' taken modulo 2^32.
    ''' </summary>
    <DllImport("Kernel32", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function GetTickCount() As UInteger
    End Function

    ''' <summary>
    ''' Long holds every UInteger value GetTickCount can return without going negative.
    ''' </summary>
    Private tick As Long
    Private tock As Long
    Private diff As Long
    Private compteur1 As Long
    Private compteur2 As Long
    Private compteur3 As Long
    Private compteur4 As Long
    Private compteur5 As Long
    Private compteur6 As Long
    Private compteur7 As Long
    Private compteurx1 As Long
    Private compteurx2 As Long
    Private compteurx3 As Long
    Private compteurx4 As Long
    Private compteurx5 As Long
    Private compteurx6 As Long
    Private compteurx7 As Long

    ''' <summary>
    ''' Byte holds 0 to 255, enough for hours 0 to 23 and minutes or seconds 0 to 59; VB's default
    ''' checked conversion raises OverflowException above 255.
    ''' </summary>
    Private heure1 As Byte
    Private minute1 As Byte
    Private seconde1 As Byte
    Private heure2 As Byte
    Private minute2 As Byte
    Private seconde2 As Byte
    Private heure3 As Byte
    Private minute3 As Byte
    Private seconde3 As Byte
    Private heure4 As Byte
    Private minute4 As Byte
    Private seconde4 As Byte
    Private heure5 As Byte
    Private minute5 As Byte
    Private seconde5 As Byte
    Private heure6 As Byte
    Private minute6 As Byte
    Private seconde6 As Byte
    Private heure7 As Byte
    Private minute7 As Byte
    Private seconde7 As Byte

    ''' <summary>
    ''' Typed Object, so operations on these coefficients are late-bound at run time and numbers
    ''' stored in them are boxed.
    ''' </summary>
    Private coeff1 As Object
    Private coeff2 As Object
    Private coeff3 As Object
    Private coeff4 As Object
    Private coeff5 As Object
    Private coeff6 As Object
    Private coeff7 As Object
    Private coeff8 As Object

    Private temp As Integer
    ''' <summary>
    ''' VB's bound is the upper index, so totale(7) holds eight Integers, indexes 0 to 7.
    ''' </summary>
    Private totale(7) As Integer
    Private h, m, s, dec, tmp As String

    Private lags As Integer
    Private alertes As Integer
    Private ok2 As Byte
    Private ok3 As Byte
    Private ok4 As Byte
    Private ok5 As Byte
    Private ok6 As Byte
    Private ok7 As Byte
    Private route As Byte
    Private tope As Byte

    ''' <summary>
    ''' Explicitly False until code sets it.
    ''' </summary>
    Private valide As Boolean = False

    'REQUIRED BY THE FORM DESIGNER

    Friend WithEvents XG3 As System.Windows.Forms.Button
    ''' <summary>
    ''' WithEvents lets methods attach to these buttons' events with Handles clauses.
    ''' </summary>
    Friend WithEvents XG2 As System.Windows.Forms.Button
    Friend WithEvents XG1 As System.Windows.Forms.Button
    Friend WithEvents XA5 As System.Windows.Forms.Button
    Friend WithEvents XB5 As System.Windows.Forms.Button
    Friend WithEvents XC5 As System.Windows.Forms.Button
    Friend WithEvents XD5 As System.Windows.Forms.Button
    Friend WithEvents XE5 As System.Windows.Forms.Button
    Friend WithEvents XF5 As System.Windows.Forms.Button
    Friend WithEvents XG5 As System.Windows.Forms.Button

    Public Sub New()
        ' The base Form is constructed first, so InitializeComponent can add controls to it.
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

    End Sub

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is Nothing when the designer created no components needing it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

#End Region

End Class
