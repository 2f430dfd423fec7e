' Declares part of a Windows Forms form class, exposing public Double, String, Boolean and Color
' fields as shared state, plus three buttons declared WithEvents.
Imports System.Math
Imports System.Drawing.Drawing2D
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    Public bolFormStart As Boolean
    Public colNewPublic As Color 'frmDreiecke - neue Farbe für dynamisch gezeichnetes Dreieck


    ''' <summary>
    ''' Public Double fields start at 0.0 until assigned, and any code holding the form can change
    ''' them.
    ''' </summary>
    Public dSA, dSB, dSC As Double
    Public dWA, dWB, dWC As Double
    Public dHA, dHB, dHC As Double
    Public dUU As Double
    Public dFA As Double
    Public dRU As Double
    Public dRI As Double
    Public dWHA, dWHB, dWHC As Double
    Public dSHA, dSHB, dSHC As Double
    Public iZ As Integer
    Public dWAb, dWBb, dWCb As Double
    Public ShiftX, ShiftY As Double
    Public Xi, Yi As Double
    Public Xu, Yu As Double
    Public bolCheckbox As Boolean
    Public varGutSchlecht As String
    Public sTYP As String
    Public bolNormal As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in this partial class handle these buttons' events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents btLinks As System.Windows.Forms.Button
    Friend WithEvents btOben As System.Windows.Forms.Button
    Friend WithEvents btUnten As System.Windows.Forms.Button

End Class
