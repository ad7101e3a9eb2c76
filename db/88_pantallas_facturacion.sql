-- Reasons of the invoice documents FacturarGuias uses to invoice dispatch guides (the guide, 005, already moved the stock).
INSERT INTO mb_demo.documento_motivo (codigo_documento, codigo_motivo, motivo, abreviado, flag_predeterminado, flag_contra_guia, codigo_documento_almacen) VALUES
    ('001', '02', 'VENTA CONTRA GUIA', 'VCG', 'S', 'S', '005'), ('068', '02', 'VENTA CONTRA GUIA', 'VCG', 'S', 'S', '005')
ON CONFLICT DO NOTHING;
-- A direct sale (Reg. Doc. Ventas): its lines are taken from stock and leave the warehouse under the VENTA movement, on a guide (005).
INSERT INTO mb_demo.documento_motivo (codigo_documento, codigo_motivo, motivo, abreviado, flag_predeterminado, flag_contra_guia, flag_contra_stock, idmovimiento, codigo_documento_almacen) VALUES
    ('001', '01', 'VENTA', 'VTA', 'N', 'N', 'S', 2, '005') ON CONFLICT DO NOTHING;
-- The electronic invoice (067), which Reg. Doc. Ventas offers too, has the invoice's motives.
INSERT INTO mb_demo.documento_motivo (codigo_documento, codigo_motivo, motivo, abreviado, flag_predeterminado, flag_contra_guia, flag_contra_stock, idmovimiento, codigo_documento_almacen) VALUES
    ('067', '02', 'VENTA CONTRA GUIA', 'VCG', 'S', 'S', 'N', NULL, '005'), ('067', '01', 'VENTA', 'VTA', 'N', 'N', 'S', 2, '005') ON CONFLICT DO NOTHING;
-- The receipt (boleta) of a web order without RUC is sold the same way, from the web warehouse's stock; its only motive.
INSERT INTO mb_demo.documento_motivo (codigo_documento, codigo_motivo, motivo, abreviado, flag_predeterminado, flag_contra_guia, flag_contra_stock, idmovimiento, codigo_documento_almacen) VALUES
    ('002', '01', 'VENTA', 'VTA', 'S', 'N', 'S', 2, '005') ON CONFLICT DO NOTHING;

-- The currencies' SUNAT (ISO 4217) code, which the invoicing screens read from the currency list.
ALTER TABLE mb_demo.moneda ADD COLUMN IF NOT EXISTS codigo_sunat varchar(3);
UPDATE mb_demo.moneda SET codigo_sunat = CASE codigo_moneda WHEN '01' THEN 'PEN' WHEN '02' THEN 'USD' END WHERE codigo_sunat IS NULL;
