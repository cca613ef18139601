Imports System.Data.OleDb

Imports System.Threading
Imports System.IO.Directory
Imports Ionic.Zip
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '............all datatables...................'
    ''' <summary>
    ''' Shared fields belong to the class, not to a form instance, so every frmMain and all other
    ''' code in the program see one value. fldrnme starts as Nothing until it is assigned.
    ''' </summary>
    Public Shared fldrnme As String
    ''' <summary>
    ''' The colour flags start as False and, being Shared, keep whatever value was last set for the
    ''' life of the process, even if a new frmMain is created.
    ''' </summary>
    Public Shared colorSale As Boolean
    Public Shared colorPur As Boolean
    Public Shared colorMaster As Boolean
    Public Shared colorStk As Boolean
    Public Shared colorHelp As Boolean
    Public Shared colorGst As Boolean
    ''' <summary>
    ''' i is a Public instance field that starts at 0; because it is not a local variable, its value
    ''' persists between method calls, and any code holding the form can change it.
    ''' </summary>
    Public i As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pb_loading As System.Windows.Forms.PictureBox
End Class
