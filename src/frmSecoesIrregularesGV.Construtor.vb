' Holds the form's construction and disposal, along with shared fields: an Excel application
' object created as soon as the form is, and a data folder built under the user's application-data
' directory. Option Strict Off permits late-bound calls on Excel objects.
Option Strict Off
Imports System.Runtime.InteropServices

Imports System.Math

Imports Microsoft.Office.Interop

Imports System.Drawing.Imaging

Imports System.IO

Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private xl As New Microsoft.Office.Interop.Excel.Application

    Private caminhoExcel As String = ""

    Private dirAtual As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData).ToString()
    ''' <summary>
    ''' Plain concatenation yields the application-data path followed by "\SisCCoH".
    ''' </summary>
    Private dirCompleto As String = dirAtual + "\SisCCoH"

    Private NOME_ARQUIVO_EXCEL As String = "SecoesIrregularesUniGV.xlsm"

    Private nomePlanilha As String = " "

    Public path As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData).ToString()
    Private flag As Boolean = True
    Private elev As Double = 0.0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
