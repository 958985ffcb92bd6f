''' <summary>ファイル保存・読込の結果（呼出し側の別名は同じ結果を指す）</summary>
Public Enum FileSOResult
    ''' <summary>成功</summary>
    OK
    ''' <summary>失敗</summary>
    Miss
    ''' <summary>キャンセル</summary>
    Cancel
    ''' <summary>
    ''' These aliases hold their target's own value, so they compare equal to it.
    ''' </summary>
    COMPLETE = OK
    Completed = OK
    Success = OK
    Successful = OK
    Fail = Miss
    NG = Miss
    FAILED = Miss
    Err = Miss
    ''' <summary>
    ''' OpenCanceled equals Miss, not Cancel.
    ''' </summary>
    OpenCanceled = Miss
End Enum
