Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Threading
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Drawing.Printing
Imports System.Management
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices
Imports System.Net.Sockets

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainFrm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's designer-managed components; as a reference-type field it stays Nothing
    ''' until a container is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    'Messdaten
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Declared WithEvents, so any method whose Handles clause names this field is attached to the
    ''' assigned column's events, and moves to the new object if the field is reassigned.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The numeric suffixes imply no order, and the order these fields are declared in does not
    ''' decide where a column appears in a grid.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Nothing until assigned, so printing code must create it first.
    ''' </summary>
    Private MyDataGridViewPrinter As DataGridViewPrinter

    'Medianwert

End Class
