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
    ''' Dim at class level makes this field Private; BringTochniaNumber reads the programme list with it.
    ''' </summary>
    Dim serializer As New System.Web.Script.Serialization.JavaScriptSerializer()

    ''' <summary>
    ''' The colour bytes (indexes into Chr256) of the patches Sine1, SineX, Sine2 and SineST paint:
    ''' 11 by 11 pixels of 3 bytes at 150 and 200 dpi. The art is missing: blank (white) placeholders.
    ''' </summary>
    Dim Sine1Nums() As UInt16 = Enumerable.Repeat(CUShort(255), 363).ToArray()
    Dim SinexNums() As UInt16 = Enumerable.Repeat(CUShort(255), 363).ToArray()
    Dim Sine2Nums() As UInt16 = Enumerable.Repeat(CUShort(255), 363).ToArray()
    Dim SineSTNums() As UInt16 = Enumerable.Repeat(CUShort(255), 363).ToArray()


    Dim FreeFl2 As Integer

    Dim i As Integer
    Private DayOfTochnia As Integer
    Private FileName2 As String
    Private Dpi As Single = 150
    Dim proc As Process
    Dim processes() As Process
    Dim PlansInFlow As Integer
    Dim open As Integer
    Private VersionChr As String
    ' The version 4.21 that Label1 shows, written after each scan as VersionChr.
    Dim Version() As Byte = {4, 21}
    Dim HorizPixelsPerMeter As Integer
    Dim VerticalPixelsPerMeter As Integer
    Dim ThisProgramDir As String
    Dim FileName As String
    Dim FormNo As Integer
    Dim LoopWork As Integer
    Dim Chr256(0 To 256) As Char

End Class
