-- What Utilitarios (GenerarPDF) reads besides the invoice tables HDocumento/DDocumento:
-- torberio_faro.dbo.EMPRESAS (the SUNAT resolution number printed for the issuer's RUC) and
-- dbo.CantidadConLetra (an amount in Spanish words, followed in the query by the currency name).
CREATE SCHEMA IF NOT EXISTS torberio_faro;
CREATE TABLE torberio_faro.EMPRESAS (
  RUC varchar(11) PRIMARY KEY,
  RAZON_SOCIAL varchar(200),
  NUMERO_RESOLUCION_SUNAT varchar(50)
);
INSERT INTO torberio_faro.EMPRESAS (RUC, RAZON_SOCIAL, NUMERO_RESOLUCION_SUNAT)
VALUES ('20000000001', 'EMPRESA EJEMPLO S.A.C.', '0340050004223/SUNAT');

-- Words of 0..999; apocope gives UN/VEINTIUN before MIL, MILLON(ES).
CREATE FUNCTION public.CantidadConLetra_Cientos(n integer, apocope boolean) RETURNS varchar AS $$
DECLARE
  unidades varchar[] := ARRAY['UNO','DOS','TRES','CUATRO','CINCO','SEIS','SIETE','OCHO','NUEVE','DIEZ',
    'ONCE','DOCE','TRECE','CATORCE','QUINCE','DIECISEIS','DIECISIETE','DIECIOCHO','DIECINUEVE','VEINTE',
    'VEINTIUNO','VEINTIDOS','VEINTITRES','VEINTICUATRO','VEINTICINCO','VEINTISEIS','VEINTISIETE','VEINTIOCHO','VEINTINUEVE'];
  decenas varchar[] := ARRAY['','','TREINTA','CUARENTA','CINCUENTA','SESENTA','SETENTA','OCHENTA','NOVENTA'];
  centenas varchar[] := ARRAY['CIENTO','DOSCIENTOS','TRESCIENTOS','CUATROCIENTOS','QUINIENTOS',
    'SEISCIENTOS','SETECIENTOS','OCHOCIENTOS','NOVECIENTOS'];
  texto varchar := '';
  resto integer := n % 100;
BEGIN
  IF n = 100 THEN RETURN 'CIEN'; END IF;
  IF n >= 100 THEN texto := centenas[n / 100]; END IF;
  IF resto > 0 THEN
    texto := trim(texto || ' ' || CASE WHEN resto < 30 THEN unidades[resto]
      ELSE decenas[resto / 10] || CASE WHEN resto % 10 > 0 THEN ' Y ' || unidades[resto % 10] ELSE '' END END);
  END IF;
  IF apocope AND texto LIKE '%UNO' THEN texto := left(texto, length(texto) - 1); END IF;
  RETURN texto;
END $$ LANGUAGE plpgsql IMMUTABLE;

-- In public, so that dbo.CantidadConLetra resolves from whichever catalog holds HDocumento.
-- 118.50 gives 'CIENTO DIECIOCHO CON 50/100 ' (the caller appends SOLES or DOLARES).
CREATE FUNCTION public.CantidadConLetra(importe numeric) RETURNS varchar AS $$
DECLARE
  entero bigint := trunc(abs(importe));
  centimos integer := round((abs(importe) - trunc(abs(importe))) * 100);
  millones integer := entero / 1000000;
  miles integer := (entero / 1000) % 1000;
  cientos integer := entero % 1000;
  texto varchar := '';
BEGIN
  IF millones = 1 THEN texto := 'UN MILLON';
  ELSIF millones > 1 THEN texto := public.CantidadConLetra_Cientos(millones, true) || ' MILLONES';
  END IF;
  IF miles = 1 THEN texto := texto || ' MIL';
  ELSIF miles > 1 THEN texto := texto || ' ' || public.CantidadConLetra_Cientos(miles, true) || ' MIL';
  END IF;
  IF cientos > 0 THEN texto := texto || ' ' || public.CantidadConLetra_Cientos(cientos, false); END IF;
  IF entero = 0 THEN texto := 'CERO'; END IF;
  RETURN trim(texto) || ' CON ' || lpad(centimos::text, 2, '0') || '/100 ';
END $$ LANGUAGE plpgsql IMMUTABLE;
