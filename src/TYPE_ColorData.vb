Imports System.Runtime.InteropServices   ' for colors
Imports System.Text.RegularExpressions   ' for Regex



' COLORS DATA
' --------------------------------------------------------------------------------------------------------------------------------------------------------------
''' <summary>
''' As a Structure, every assignment copies all the colours, so changing a copy leaves the
''' original unchanged. Fields left unset stay Color.Empty.
''' </summary>
Public Structure TYPE_ColorData ' colors to be selected in options
    Public Color_back As Color
    Public Color_text As Color

    Public Color_back_Found_1 As Color
    Public Color_back_Found_2 As Color
    Public Color_back_Changed As Color

    Public Color_back_offspace As Color
    Public Color_text_offspace As Color

    Public Color_lines As Color
    Public Color_lines_offfocus As Color

    Public Color_Errore As Color
    Public Color_Variant As Color

    Public Comment As Color

End Structure
