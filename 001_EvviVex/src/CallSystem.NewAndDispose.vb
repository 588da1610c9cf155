' Holds the form's queue data, helper objects and status flags, and builds and releases the form.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb

Partial Public Class CallSystem
    Inherits System.Windows.Forms.Form

    Private qdt As New Data.QUEUESDataTable
    Private taQ As New DataTableAdapters.QUEUESTableAdapter
    Private err As New ErrorWriter
    Private isLoaded As Boolean = False
    Private gd As New GetData
    Private bcount As Integer = 0
    Private bCallOpen As Boolean = False
    Private iRetry As Integer = 0
    Private bWatchProds As Boolean = False
    Private curFilter As Long = 0
    Private isBusy As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are freed only on an explicit Dispose call; on the finalizer path
            ' disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is released even if freeing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
