''' <summary>
''' Janela de andamento dos envios à Sefaz: etapa (LabelProcess), percentual (ProgressBar1 e
''' Label1) e as mensagens de retorno (listBoxMsg).
''' </summary>
Public Class frmProcess

End Class
