Module Module1

    'コース，ステージ
    Public p_course As String
    Public p_stage As String
    Public p_stage_final As Boolean

    'ライセンス（キーの登録はこのプログラムにない）
    Public p_license_ng As Boolean = True

    'フラグ
    Public p_auto_option As Boolean
    Public p_fail_flg As Boolean
    Public p_stop_flg As Integer
    Public p_msg_opened As Integer
    Public p_prev_opened As Integer
    Public p_form_closed As Integer
    Public p_form_reset As Integer

    'トレーニング時間
    Public p_sec As Integer
    Public p_min As Integer

    'スコア
    Public p_score As Integer
    Public p_score_save As Integer
    Public p_prev_score As Integer
    Public p_target_score As Integer
    Public p_fail_reason As String

    'メッセージ，呼び出し元
    Public p_msg As String
    Public p_where_from As String

    '復習問題
    Public p_review_pinyin As String
    Public p_review_file_name(,) As String

    '前問
    Public p_prev_file_1 As String
    Public p_prev_file_2 As String
    Public p_prev_file_3 As String
    Public p_prev_file_4 As String
    Public p_prev_pinyin_1 As String
    Public p_prev_pinyin_2 As String
    Public p_prev_pinyin_3 As String
    Public p_prev_pinyin_4 As String

    'ウィンドウのサイズ
    Public p_select_Width As Integer
    Public p_Form1_Width As Integer
    Public p_Form1_Height As Integer

    'オプション（My.Settings から）
    Public p_op_voice As String
    Public p_op_double_speed As String
    Public p_op_no_timer As String
    Public p_op_answer As String
    Public p_op_no_check As String
    Public p_op_auto_answer As String
    Public p_op_check_time As Integer
    Public p_op_answer_time As Integer

End Module
