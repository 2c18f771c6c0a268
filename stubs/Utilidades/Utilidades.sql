-- Tables of the utilities stand-in: the text colour of each form and the translations of the texts.
CREATE TABLE tbColores (FORMULARIO TEXT, COLOR_LETRA INTEGER);
CREATE TABLE tbTraducciones (IDIOMA TEXT, TEXTO TEXT, TRADUCCION TEXT);
