' Declares, for MainForm, two delegate signatures for reporting progress and results, plus
' WithEvents fields for text boxes, radio buttons, group boxes and two buttons. Option Strict Off
' lets this file use late binding and implicit narrowing conversions.
Option Strict Off

Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports System.Management
Imports Microsoft.VisualBasic.FileIO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Global values and  dynamic controls (Use this for nothing else)"
    ''' <summary>
    ''' Callers pass an Int32 progress value with two strings; ResultHandler instead passes an
    ''' untyped Object result.
    ''' </summary>
    Public Delegate Sub ProgressHandler(ByVal sender As Object, ByVal value As Int32, ByVal text As String, ByVal detail As String)
    Public Delegate Sub ResultHandler(ByVal sender As Object, ByVal result As Object, ByVal text As String)
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields; assigning a new control moves those
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents RadioButton8 As RadioButton
    Friend WithEvents CompanyTextBox As TextBox
    Friend WithEvents AuthorBox As GroupBox
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents AuthorTextBox As TextBox
    Friend WithEvents TitleBox As GroupBox
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents TitleTextBox As TextBox
    Friend WithEvents CommentBox As GroupBox
    Friend WithEvents RadioButton17 As RadioButton
    Friend WithEvents RadioButton18 As RadioButton
    Friend WithEvents CommentTextBox As TextBox
    Friend WithEvents ApplyButton As Button
    Friend WithEvents BackButton As Button
#End Region

End Class
