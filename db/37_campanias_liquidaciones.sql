-- What the quick sale (VentaRapidaRetail/EC) is handed besides its other tables (Principal.Preparar).
-- The clearance prices (TBLiquidaciones): the products of a clearance period (Liquidaciones: liquidacion_consignacion's descripcion,
-- abreviado, fechas) at each branch, at a price or a discount.
CREATE TABLE IF NOT EXISTS mb_demo.liquidacion_producto (
    idliquidacion int NOT NULL, codigo_producto varchar(30) NOT NULL, idsucursal int NOT NULL, precio numeric(18,2) NOT NULL DEFAULT 0,
    porc_descuento numeric(18,2) NOT NULL DEFAULT 0, PRIMARY KEY (idliquidacion, codigo_producto, idsucursal));
-- The campaigns (TBPromociones) under which a sale records its discounts (detalle_documento_descuento.idcampania): vouchers, points,
-- the preferential discount.
CREATE TABLE IF NOT EXISTS mb_demo.campania_venta (
    idcampania int PRIMARY KEY, campania varchar(150), flag_vale varchar(1) DEFAULT 'N', flag_puntos varchar(1) DEFAULT 'N',
    flag_dscto_preferencial varchar(1) DEFAULT 'N', fecha_inicio date, fecha_fin date, codigo_estado varchar(2) DEFAULT '01');
INSERT INTO mb_demo.campania_venta (idcampania, campania, flag_vale, flag_puntos, flag_dscto_preferencial, fecha_inicio, fecha_fin) VALUES
    (1, 'VALES DE CONSUMO', 'S', 'N', 'N', '2020-01-01', '2099-12-31'), (2, 'PAGO CON PUNTOS', 'N', 'S', 'N', '2020-01-01', '2099-12-31'),
    (3, 'DESCUENTO PREFERENCIAL', 'N', 'N', 'S', '2020-01-01', '2099-12-31')
ON CONFLICT DO NOTHING;
