' Replacement for the outside library NumValueInputLib, which no registry serves: a numeric text
' box with only the members that the input windows of Motor set and read.
Public Class NumValueInput
    Inherits TextBox

    Private ReadOnly Tipp As New System.Windows.Forms.ToolTip
    Private sToolTip As String

    Public Property CalculateExact As Boolean
    Public Property Decimale As Short
    Public Property ErrorColor As Color = Color.Red
    Public Property NegativColor As Color = Color.Red
    Public Property ErrorMsg As String
    Public Property ErrorMsgPart As String
    Public Property ErrorMsgTitle As String
    Public Property ErrorNegativMsg As String
    Public Property ErrorMinMaxMsg As String
    Public Property MinimumValue As Double = Double.MinValue
    Public Property MaximumValue As Double = Double.MaxValue
    ''' <summary>Negative numbers are refused.</summary>
    Public Property NegativValue As Boolean

    Public Property ToolTip As String
        Get
            Return sToolTip
        End Get
        Set(ByVal value As String)
            sToolTip = value
            Tipp.SetToolTip(Me, value)
        End Set
    End Property

    ''' <summary>The number in Text (current culture), rounded to Decimale places unless
    ''' CalculateExact; 0 while Text is no number.</summary>
    Public Property NumValue As Double
        Get
            Dim d As Double
            If Not Double.TryParse(Text, d) Then Return 0
            If CalculateExact Then Return d
            Return Math.Round(d, Decimale)
        End Get
        Set(ByVal value As Double)
            Text = value.ToString()
        End Set
    End Property

    ''' <summary>The message for a wrong text, or Nothing while the text is right.</summary>
    Private Function Fehler() As String
        Dim d As Double
        If Not Double.TryParse(Text, d) Then Return ErrorMsg
        If NegativValue And d < 0 Then Return ErrorNegativMsg
        If d < MinimumValue Or d > MaximumValue Then Return ErrorMinMaxMsg
        Return Nothing
    End Function

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        Dim d As Double
        If Fehler() Is Nothing Then
            ForeColor = SystemColors.WindowText
        ElseIf NegativValue And Double.TryParse(Text, d) AndAlso d < 0 Then
            ForeColor = NegativColor
        Else
            ForeColor = ErrorColor
        End If
        MyBase.OnTextChanged(e)
    End Sub

    ' Yes sets the input to 0, No keeps the focus in the box.
    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        Dim sMsg As String = Fehler()
        If sMsg IsNot Nothing Then
            If MsgBox(sMsg & vbCrLf & ErrorMsgPart, MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, ErrorMsgTitle) = MsgBoxResult.Yes Then
                NumValue = 0
            Else
                e.Cancel = True
            End If
        End If
        MyBase.OnValidating(e)
    End Sub
End Class
