Public Class Pinyin

End Class
