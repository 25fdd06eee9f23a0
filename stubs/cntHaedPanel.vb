' Stand-in for the outside libraries cntHaedPanel and cntHaedPanel86 (the maker's screen header),
' written from what the H1208MT screens set: mcntHP_NAME(0) is the title, (1) and (2) the program
' id and version, (3) to (9) the store, terminal and staff captions and values.
Imports System.Drawing
Imports System.Windows.Forms

Namespace cntHaedPanel
    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(9) As String

        Private ReadOnly mlblTitle As New Label With {.Name = "lblTitle", .Font = New Font(DefaultFont.FontFamily, 16)}
        Private ReadOnly mlblPGM As New Label With {.Name = "lblPGM"}
        Private ReadOnly mlblInfo As New Label With {.Name = "lblInfo", .TextAlign = ContentAlignment.MiddleRight}

        Public Sub New()
            mlblTitle.SetBounds(8, 8, 500, 36)
            mlblPGM.SetBounds(8, 50, 300, 22)
            mlblInfo.SetBounds(300, 50, 700, 22)
            Controls.AddRange({mlblTitle, mlblPGM, mlblInfo})
        End Sub

        Public Sub mcntHP_Init()
            Array.Clear(mcntHP_NAME, 0, mcntHP_NAME.Length)
            mcntHP_Disp()
        End Sub

        Public Sub mcntHP_Disp()
            mlblTitle.Text = mcntHP_NAME(0)
            mlblPGM.Text = Trim(mcntHP_NAME(1) & " " & mcntHP_NAME(2))
            mlblInfo.Text = Trim(String.Join(" ", mcntHP_NAME, 3, 7))
        End Sub
    End Class
End Namespace

Namespace cntHaedPanel86
    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class
End Namespace
