''' <summary>
''' Account statement. kashf_h_ac.print_list (and kashf_h) set the header texts, bind the detail
''' labels to table "kashf" of their DataSet and fill the opening and closing totals.
''' </summary>
Public Class kashf

End Class
