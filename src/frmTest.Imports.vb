Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports System

Imports VB = Microsoft.VisualBasic


Partial Public Class frmTest
Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

#End Region


End Class
