' Holds the designer part of a Windows form with two datasets and a few integer and flag fields,
' builds its controls when constructed, and releases its component container on disposal.
Imports System.Data.OleDb
Imports System.Math
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EiFrmTemAnaJobPerf
    Inherits System.Windows.Forms.Form

    ' Data enviroment variables
    Private m_dataset_db As New DataSet
    Private m_analysis_data As New DataSet
    Private m_setup_filters As Boolean
    Private m_jobnum_jw_sum As Integer
    Private m_jobnum_aji As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call, and only if it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
