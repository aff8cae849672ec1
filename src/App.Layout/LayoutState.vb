' Holds program-wide layout state in module fields, which any project code can reach without
' qualification. Two structures group curve and grid numbers, alongside zoom, flags, status text,
' a text box and a panel.
Imports System.Math
Imports System.Single
Imports System.Double

Module LayoutState
    ''' <summary>
    ''' Fields declared with Dim inside a structure are public.
    ''' </summary>
    Public Structure CurveParameters
        Dim Amplitude As Double
        Dim Frequency As Double
        Dim Phase As Double
        Dim Bias As Double
        Dim Weight As Double
        Dim Gain As Double
        Dim Decay As Double
        Dim Sensitivity As Double
        Dim Limit As Double
        Dim Damping As Double
        Dim Ceiling As Double
    End Structure
    Public Structure GridMetrics
        Dim Id As Integer
        Dim OriginX As Double
        Dim OriginY As Double
        Dim Spacing As Double
        Dim MinValue As Double
        Dim MaxValue As Double
        Dim StepSize As Double
        Dim Offset As Double
        Dim Scale As Double
        Dim Tolerance As Double
        Dim Threshold As Double
        Dim Rows As Integer
        Dim Columns As Integer
    End Structure
    Public Zoom As Double
    Public IsDirty As Boolean
    Public StatusText As String
    Public InputBox As TextBox
    Public IsRunning As Boolean
    Public IsVisible As Boolean
    ''' <summary>
    ''' Structures are copied on assignment, so editing a local copy of Curve or Grid leaves these
    ''' fields unchanged.
    ''' </summary>
    Public Curve As CurveParameters
    Public Grid As GridMetrics
    Public CanvasPanel As Panel
End Module
