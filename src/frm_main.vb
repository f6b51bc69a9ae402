Public Class frm_main

End Class
