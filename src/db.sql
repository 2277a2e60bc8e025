CREATE ROLE app LOGIN PASSWORD 'app';
CREATE TABLE eventos (usuario text, sistema text, modulo text, descripcion text, tipo text, extra1 text, extra2 text, evento text);
GRANT SELECT, INSERT ON eventos TO app;
