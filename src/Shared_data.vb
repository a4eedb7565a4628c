' The values that Show_data reads and writes from every file: the words searched for in the
' offspring rows and printed in the report, the report's headings, both parents' colours (filled
' by the start from the forecast file) and the text being saved or printed.
Module Shared_data

    ' Words searched for in the rows, such as "25% male >> ytb red - purple - sf yellow blue".
    Public female_word As String = "female"
    Public male_word As String = "male"
    Public ytb_word As String = "ytb"
    Public red_word As String = "red"
    Public black_word As String = "black"
    Public orange_word As String = "orange"
    Public purple_word As String = "purple"
    Public white_word As String = "white"
    Public lilac_word As String = "lilac"
    Public blue_word As String = "blue"
    Public normal_word As String = "normal"
    Public sf_word As String = "sf"
    Public df_word As String = "df"
    Public yellow_word As String = "yellow"
    ' Words printed in the report and on the buttons.
    Public head_word As String = "head"
    Public chest_word As String = "chest"
    Public body_word As String = "body"
    Public close_word As String = "Close"
    Public cruzamento As String = "Pairing"
    Public resultados As String = "Results"

    ' The parents' head, chest and body colours: male (_m) and female (_f).
    Public cabeca_m As String = ""
    Public peito_m As String = ""
    Public corpo_m As String = ""
    Public cabeca_f As String = ""
    Public peito_f As String = ""
    Public corpo_f As String = ""

    ' Button2_Click sets stringToPrint and PrtDocument_PrintPage shortens it page by page;
    ' Button3_Click keeps its copy of the report in stringToSave.
    Public stringToPrint As String = ""
    Public stringToSave As String = ""

End Module
