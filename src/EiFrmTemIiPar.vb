' Designer half of a Windows form holding a dataset and an OLE DB adapter field; it calls
' InitializeComponent on construction and releases its component container on disposal.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Globalization.NumberStyles
Imports System.Math


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EiFrmTemIiPar
    Inherits System.Windows.Forms.Form

    Private m_dataset_db As New DataSet
    Private m_dataAdapter_tii As OleDbDataAdapter

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when called from a finalizer or when no component container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so base disposal happens even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
