''' <summary>
''' The values that Form1 to Form4 hand on to one another: the session's IDs and date, the answers,
''' and the raw and banded scores with their text forms.
''' </summary>
Module SharedValues
    Public int_data_S(19) As Integer
    Public int_data_P(14) As Integer
    Public str_op_id As String
    Public str_client_id As String
    Public str_test_date As String
    Public int_score_G, int_score_A, int_score_V, int_score_E, int_score_P As Integer
    Public int_score_GT, int_score_AT, int_score_VT, int_score_ET, int_score_PT As Integer
    Public str_score_G, str_score_A, str_score_V, str_score_E, str_score_P As String
    Public str_score_GT, str_score_AT, str_score_VT, str_score_ET, str_score_PT As String
End Module
