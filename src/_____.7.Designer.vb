Partial Class ツール本体
    Inherits Form

End Class
