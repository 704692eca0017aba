' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not
' on this machine: only the members that SendFax calls.

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ''' <summary>The folder of the running program.</summary>
        Public Function GetPath() As String
            Return Application.StartupPath
        End Function

        ''' <summary>Sets item index of the list, or adds it where index equals the item count.</summary>
        Public Sub SetItemString(ByVal list As ComboBox, ByVal index As Integer, ByVal text As String)
            If index = list.Items.Count Then
                list.Items.Add(text)
            Else
                list.Items(index) = text
            End If
        End Sub

        ''' <summary>
        ''' VB6's Format: for dates yyyy, mm (month), dd, hh (hour 0-23) and nn (minute); for
        ''' numbers digit patterns such as "0000".
        ''' </summary>
        Public Function Format(ByVal expression As Object, ByVal style As String) As String
            If TypeOf expression Is Date Then style = style.Replace("m", "M").Replace("n", "m").Replace("h", "H")
            Return CType(expression, IFormattable).ToString(style, Nothing)
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Double
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return x * g.DpiX / 1440
            End Using
        End Function

        Public Function TwipsToPixelsY(ByVal y As Double) As Double
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return y * g.DpiY / 1440
            End Using
        End Function

    End Module

    ''' <summary>A control array of labels, each kept under its index.</summary>
    Public Class LabelArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_items As New Dictionary(Of Short, Label)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal item As Label, ByVal index As Short)
            m_items(index) = item
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
