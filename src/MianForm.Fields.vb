' Holds the form's shared motion state (per-axis arrays, ArrayLists, a stop flag and card IDs),
' plus its constructor and Dispose override.
Option Explicit On 
Partial Public Class MianForm
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    Public MaxAxi As Integer = 4
    Public m_StopFlag As Boolean = False
    Public MaxOUT As Integer = &HF
    ''' <summary>
    ''' 40 - 1 gives 39, the top index of 40 inputs.
    ''' </summary>
    Public MaxIN As Integer = 40 - 1
    ''' <summary>
    ''' Field initializers run in declaration order, so MaxAxi is already 4 here and each array gets
    ''' indices 0 to 3; changing MaxAxi later does not resize them.
    ''' </summary>
    Public StartV(MaxAxi - 1) As Integer
    Public Speed(MaxAxi - 1) As Integer
    Public Acc(MaxAxi - 1) As Integer
    Public Dec(MaxAxi - 1) As Integer
    Public StartV1(MaxAxi - 1) As Integer
    Public Speed1(MaxAxi - 1) As Integer
    Public TAcc(MaxAxi - 1) As Integer
    Public TPulse(MaxAxi - 1) As Integer
    Public Speed2(MaxAxi - 1) As Integer
    Public TPulse2(MaxAxi - 1) As Integer
    Public TInput As New ArrayList
    Public TOutput As New ArrayList
    Public TLogPos As New ArrayList
    Public TActPos As New ArrayList
    Public TSpeed As New ArrayList
    Public TLmt1 As New ArrayList
    Public TLmt2 As New ArrayList
    Public TStop0 As New ArrayList
    Public TStop1 As New ArrayList
    Public TStop2 As New ArrayList
    Public TStopData As New ArrayList


    ''' <summary>
    ''' Upper bound 9 means ten slots, 0 to 9.
    ''' </summary>
    Public m_cardID(9) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
