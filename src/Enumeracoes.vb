Public Enum enumStatusProposta
    Ativa = 1
    Cancelada = 2
    Renovada_Endossada = 3
    Inativada = 4
End Enum

Public Enum enumTipoPerfil
    Produtor = 3
End Enum

Public Enum enumTipoDigital
    EmissaoApolice = 31
End Enum

Public Enum Rastreador
    NaoFez = 1
End Enum

Public Enum TIPO_PESQUISA_CEP
    PESQUISA_DIRETA = 2
End Enum
