''' <summary>
''' Códigos de tipo de catálogo (Catalog_type_code) de mobile.T_CATALOGOS_MOBILE.
''' </summary>
Public Enum eCatalogosMobile As Integer
    segmentosCompetitivos = 100
End Enum
