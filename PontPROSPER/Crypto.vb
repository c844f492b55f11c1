''' <summary>
''' Chiffrement des mots de passe des réglages (Settings). Settings la crée et ne l'appelle pas :
''' les mots de passe y restent des marques (&lt;mot_de_passe_reflex&gt;), rien n'est déchiffré ici.
''' </summary>
Public Class Crypto
End Class
