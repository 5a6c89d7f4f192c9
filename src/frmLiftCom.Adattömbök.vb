Option Strict Off
Option Explicit On

Partial Public Class frmLiftCom

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Language index into the Nyelvek text and keyword tables, read from LiftCom.ini at startup
    ''' and replaced by the device's language during a transfer.
    ''' </summary>
    Public NYELV As Byte = 0
    Dim Eseménytömb(5) As String
    Dim Bemenetszam As Byte = 0
    ''' <summary>
    ''' Data slot of the selected input, equal to Bemenetszam except that button 5 maps to slot 4.
    ''' </summary>
    Dim LogikaiBemenet As Byte = 0

    Dim Sorszam As Byte = 0
    ''' <summary>
    ''' The first index is the data slot and the second is one of five numbers; an empty string
    ''' marks an unused position.
    ''' </summary>
    Dim Telefonszámok(4, 4) As String
    Dim Smsszámok(4, 4) As String
    Dim Felügyeletszámok(4, 4) As String
    Dim SmsÜzenetszámok(4) As String
    Dim Orchideaszámok(4) As Object
    Dim Bemenetpolaritasok(4) As Boolean
    Dim Smsszövegek(4) As String
    Dim Uzenetindex(4) As Integer
    ''' <summary>
    ''' Holds 1 (event), 3 (restore) or 6 (status) for each slot.
    ''' </summary>
    Dim Uzenettipus(4) As Byte
    Dim IoIranyBe(3) As RadioButton
    Dim IoIranyKi(3) As RadioButton
    Dim Polaritasgombok(4) As Button
    Dim Telefonszamok_txb(4) As TextBox
    Dim Smsszamok_txb(4) As TextBox
    Dim Uzenetszamok_txb(4) As TextBox
    Dim Felugyeletszamok_txb(4) As TextBox
    Dim Orchideaszamok_txb(4) As TextBox
    Dim SmsválaszZártTxb(3) As TextBox
    Dim SmsválaszNyitottTxb(3) As TextBox
    Dim SmsVálaszGrb(3) As GroupBox

    Dim Bemenetgombok(5) As RadioButton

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
            ' Runs even when disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
