Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで必要です。"

    Friend WithEvents UcfabMatrix2Key69 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key70 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key71 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key72 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key73 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key74 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key75 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key76 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key77 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key78 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key79 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key80 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key81 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key82 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key83 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key84 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key85 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key86 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key87 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key88 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key89 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key90 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key91 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key92 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key93 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key94 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key95 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key96 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key97 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key98 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key99 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key100 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key101 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key102 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key103 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key104 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key105 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key106 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key107 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key108 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key109 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key110 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key111 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key112 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key113 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key114 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key115 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key116 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key117 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key118 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key119 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key120 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key121 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key122 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key123 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key124 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key125 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key126 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key127 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key128 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key129 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key130 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key131 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key132 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key133 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key134 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key135 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key136 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key137 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key138 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key139 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key140 As UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key141 As UCFABMatrix2Key
#End Region


End Class
