Imports System.Net.Sockets
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this field Private; it stays Nothing until an instance is assigned.
    ''' </summary>
    Dim serializer As System.Web.Script.Serialization.JavaScriptSerializer

    ''' <summary>
    ''' Declared without bounds, these arrays stay Nothing until sized or assigned; indexing them
    ''' before that throws NullReferenceException.
    ''' </summary>
    Dim Sine1Nums() As UInt16
    Dim SinexNums() As UInt16
    Dim Sine2Nums() As UInt16
    Dim SineSTNums() As UInt16


    Dim FreeFl2 As Integer

    Dim i As Integer
    Private DayOfTochnia As Integer
    Private FileName2 As String
    Private Dpi As Single
    Dim proc As Process
    Dim processes() As Process
    Dim PlansInFlow As Integer
    Dim open As Integer
    Private VersionChr As String
    Dim Version() As Byte
    Dim HorizPixelsPerMeter As Integer
    Dim VerticalPixelsPerMeter As Integer
    Dim ThisProgramDir As String
    Dim FileName As String
    Dim FormNo As Integer
    Dim LoopWork As Integer
    Dim Chr256() As Char

End Class
