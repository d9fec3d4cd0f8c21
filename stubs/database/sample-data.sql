-- Sample rows for the stand-in database (invented names). Cities 1-2, plants 1 (city 1) and 2 (city 2),
-- depots 1 and 2 (plant 1) and 3 (plant 2), owners 1-3; owner 1 works in depots 1 and 2, owner 2 in
-- depot 1, owner 3 in depot 3. Each report table has rows of owner 1 in depot 1 and others of owner 2
-- and/or depot 2, with varied SKUs, texts and dates (late 2026), so that each filter narrows the result.

USE reports;

SET @c = '2026-01-10 08:00:00';

INSERT INTO LORVAFEN_COUNTRIES (COU_ID, COU_CODE, COU_NAME, COU_STATE, COU_DELETED) VALUES
(1, 'AL', 'Aldara', 'A', 'N'),
(2, 'BE', 'Berimar', 'A', 'N');

INSERT INTO LORVAFEN_CITIES (CIT_ID, CIT_CODE, CIT_NAME, CIT_STATE, CIT_CREATED_BY, CIT_CREATED_ON, CIT_MODIFIED_BY, CIT_MODIFIED_ON, CIT_VERSION, CIT_DELETED) VALUES
(1, 'VAL', 'Valdemora', 'A', 'admin', @c, 'admin', @c, 1, 'N'),
(2, 'ALC', 'Puerto Alcena', 'A', 'admin', @c, 'admin', @c, 1, 'N');

INSERT INTO LORVAFEN_PLANTS (PLT_ID, PLT_CODE, PLT_NAME, PLT_CONTACT, PLT_CITY_ID, PLT_ADDRESS, PLT_PHONE1, PLT_PHONE2, PLT_EMAIL, PLT_STATE, PLT_CREATED_BY, PLT_CREATED_ON, PLT_MODIFIED_BY, PLT_MODIFIED_ON, PLT_VERSION, PLT_DELETED) VALUES
(1, 'PVA', 'Planta Valdemora', 'Marta Ruiz', 1, 'Calle Mayor 10', '600100100', NULL, 'planta.valdemora@example.com', 'A', 'admin', @c, 'admin', @c, 1, 'N'),
(2, 'PAL', 'Planta Alcena', 'Jorge Soto', 2, 'Avenida del Puerto 5', '600200200', NULL, 'planta.alcena@example.com', 'A', 'admin', @c, 'admin', @c, 1, 'N');

INSERT INTO LORVAFEN_DEPOTS (DPT_ID, DPT_CODE, DPT_NAME, DPT_PLANT_ID, DPT_STATE, DPT_CREATED_BY, DPT_CREATED_ON, DPT_MODIFIED_BY, DPT_MODIFIED_ON, DPT_VERSION, DPT_DELETED) VALUES
(1, 'BN', 'Bodega Norte', 1, 'A', 'admin', @c, 'admin', @c, 1, 'N'),
(2, 'BS', 'Bodega Sur', 1, 'A', 'admin', @c, 'admin', @c, 1, 'N'),
(3, 'BP', 'Bodega Puerto', 2, 'A', 'admin', @c, 'admin', @c, 1, 'N');

INSERT INTO LORVAFEN_OWNERS (OWN_ID, OWN_UID, OWN_NAME, OWN_STATE, OWN_PCL, OWN_EMAIL, OWN_PHONE1, OWN_PHONE2, OWN_ADDRESS, OWN_CONTACT, OWN_CITY_ID, OWN_CREATED_BY, OWN_CREATED_ON, OWN_MODIFIED_BY, OWN_MODIFIED_ON, OWN_VERSION, OWN_DELETED, OWN_CODE, OWN_EAN13, OWN_LOGO) VALUES
(1, '900100001', 'DISTRIBUCIONES RIBERA S.A.', 'A', 'PCL1', 'contacto@ribera.example.com', '601000001', NULL, 'Calle Olmo 4', 'Lucia Ribera', 1, 'admin', @c, 'admin', @c, 1, 'N', 'RIB', '7700000000011', NULL),
(2, '900200002', 'COMERCIAL MONTANA LTDA.', 'A', 'PCL2', 'contacto@montana.example.com', '601000002', NULL, 'Avenida Robles 18', 'Andres Montana', 1, 'admin', @c, 'admin', @c, 1, 'N', 'MON', '7700000000028', NULL),
(3, '900300003', 'ALIMENTOS DEL PUERTO S.A.', 'A', 'PCL3', 'contacto@delpuerto.example.com', '601000003', NULL, 'Muelle 3', 'Carmen Vidal', 2, 'admin', @c, 'admin', @c, 1, 'N', 'PUE', '7700000000035', NULL);

INSERT INTO LORVAFEN_OWNER_DEPOTS (ODP_ID, ODP_OWNER_ID, ODP_DEPOT_ID, ODP_STATE, ODP_CREATED_BY, ODP_CREATED_ON, ODP_MODIFIED_BY, ODP_MODIFIED_ON, ODP_VERSION, ODP_DELETED) VALUES
(1, 1, 1, 'A', 'admin', @c, 'admin', @c, 1, 'N'),
(2, 1, 2, 'A', 'admin', @c, 'admin', @c, 1, 'N'),
(3, 2, 1, 'A', 'admin', @c, 'admin', @c, 1, 'N'),
(4, 3, 3, 'A', 'admin', @c, 'admin', @c, 1, 'N');

INSERT INTO LORVAFEN_OUTBOUND_TYPES (OBT_ID, OBT_CODE, OBT_DESCRIPTION, OBT_OWNER_ID, OBT_DEPOT_ID, OBT_STATE, OBT_CREATED_BY, OBT_CREATED_ON, OBT_MODIFIED_BY, OBT_MODIFIED_ON, OBT_VERSION, OBT_DELETED, OBT_CODE2) VALUES
(1, 'VTA', 'Venta', 1, 1, 'A', 'admin', @c, 'admin', @c, 1, 'N', 'VT'),
(2, 'TRF', 'Traslado', 1, 1, 'A', 'admin', @c, 'admin', @c, 1, 'N', 'TR'),
(3, 'MAQ', 'Maquila', 1, 1, 'A', 'admin', @c, 'admin', @c, 1, 'N', 'MQ'),
(4, 'DEV', 'Devolucion a proveedor', 2, 1, 'A', 'admin', @c, 'admin', @c, 1, 'N', 'DV');

INSERT INTO LORVAFEN_OUTBOUNDORDER_STATES (OOS_CODE, OOS_DESCRIPTION, OOS_CREATED_BY, OOS_CREATED_ON, OOS_MODIFIED_BY, OOS_MODIFIED_ON, OOS_VERSION, OOS_DELETED, OOS_SEQUENCE) VALUES
('PE', 'Pendiente', 'admin', @c, 'admin', @c, 1, 'N', 1),
('PR', 'En proceso', 'admin', @c, 'admin', @c, 1, 'N', 2),
('DE', 'Despachado', 'admin', @c, 'admin', @c, 1, 'N', 3),
('CA', 'Cancelado', 'admin', @c, 'admin', @c, 1, 'N', 4);

INSERT INTO LORVAFEN_INTERFACE_DS (IDS_ID, IDS_CODE, IDS_NAME, IDS_OWNER_ID, IDS_DEPOT_ID, IDS_HOSTNAME, IDS_PORT, IDS_SERVICE_NAME, IDS_USERNAME, IDS_PASSWORD, IDS_CREATED_BY, IDS_CREATED_ON, IDS_MODIFIED_BY, IDS_MODIFIED_ON, IDS_VERSION, IDS_DELETED) VALUES
(1, 'EDI', 'Facturas EDI Ribera', 1, 1, 'edi.example.com', '1521', 'EDIRIB', 'edi_ribera', 'edi_pw', 'admin', @c, 'admin', @c, 1, 'N'),
(2, 'EDI', 'Facturas EDI Montana', 2, 1, 'edi.example.com', '1521', 'EDIMON', 'edi_montana', 'edi_pw', 'admin', @c, 'admin', @c, 1, 'N');

INSERT INTO VMT_TASK_TYPE_VO1 (TTT_ID, TTT_NAME) VALUES
(1, 'Recepcion'), (2, 'Almacenamiento'), (3, 'Picking'), (4, 'Despacho');

INSERT INTO VMT_TASKTIME_YEAR_ELAPSED_VO1 (TYE_ID, TYE_OWNER_ID, TYE_DEPOT_ID, TYE_DATE, TYE_DATE_MONTH, TYE_TYPE_ID, TTT_NAME, USR_NAME, TYE_QTY, TYE_ELAPSED_TIME, RTYP_NAME, TYE_RATING) VALUES
(1, 1, 1, '2020', '01', 3, 'Picking', 'jperez', 120, 3600, 'Alto', 4.5),
(2, 1, 1, '2020', '02', 3, 'Picking', 'mgomez', 80, 4200, 'Medio', 3.2),
(3, 1, 1, '2020', '02', 1, 'Recepcion', 'jperez', 40, 1800, 'Alto', 4.1),
(4, 1, 1, '2019', '11', 4, 'Despacho', 'mgomez', 65, 2500, 'Bajo', 2.4),
(5, 1, 2, '2020', '03', 3, 'Picking', 'lruiz', 50, 2000, 'Medio', 3.0),
(6, 2, 1, '2020', '01', 2, 'Almacenamiento', 'jperez', 30, 900, 'Alto', 4.8);

INSERT INTO VMT_ITEM_TYPES_VO1 (ITT_ID, ITT_CODE, ITT_NAME, ITT_DESCRIPTION, ITT_OWNER_ID, ITT_STATE) VALUES
(1, 'GRA', 'Granos', 'Granos y cereales', 1, 'A'),
(2, 'ACE', 'Aceites', 'Aceites y bebidas', 1, 'A'),
(3, 'LIM', 'Limpieza', 'Productos de limpieza', 2, 'A'),
(4, 'CON', 'Conservas', 'Conservas', 3, 'A');

INSERT INTO VMT_ITEMS_VO1 (MAI_ID, MAI_OWNER_ID, MAI_SKU, MAI_SKU2, MAI_DESCRIPTION, MAI_ITEMTYPE_ID, ITT_DESCRIPTION, MAI_STOCK_MIN, MAI_STOCK_MAX, MAI_STATE, MAI_DELETED) VALUES
(11, 1, '100001', 'AC-1L', 'Aceite de oliva 1L', 2, 'Aceites y bebidas', 10, 100, 'A', 'N'),
(12, 1, '100002', 'AR-5K', 'Arroz blanco 5kg', 1, 'Granos y cereales', 20, 200, 'A', 'N'),
(13, 1, '100003', 'HA-1K', 'Harina de trigo 1kg', 1, 'Granos y cereales', 5, 50, 'A', 'N'),
(14, 1, '100004', 'CA-500', 'Cafe molido 500g', 2, 'Aceites y bebidas', 10, 80, 'A', 'N'),
(21, 2, '200001', 'DE-2L', 'Detergente liquido 2L', 3, 'Productos de limpieza', 5, 60, 'A', 'N'),
(22, 2, '200002', 'JA-01', 'Jabon de tocador', 3, 'Productos de limpieza', 10, 100, 'A', 'N'),
(31, 3, '300001', 'AT-01', 'Atun en lata', 4, 'Conservas', 5, 40, 'A', 'N');

INSERT INTO VMT_ITEM_UOMS_V02 (MAI_ID, MAI_OWNER_ID, MAI_SKU, MAI_SKU2, MAI_DESCRIPTION, UOM_CODE, UOM_DESCRIPTION, ITU_DENOMINATOR_VALUE, ITU_NUMERATOR_VALUE, ITU_EACH_VALUE, ITU_LENGTH_VALUE, ITU_WIDTH_VALUE, ITU_HEIGHT_VALUE, UOM_DIMENSION_CODE, UOM_DIMENSION_DESCRIPTION, ITU_VOLUME_VALUE, UOM_VOLUMEN_CODE, UOM_VOLUMEN_DESCRIPTION, ITU_WEIGHT_VALUE, UOM_WEIGHT_CODE, UOM_WEIGHT_DESCRIPTION, ITU_UNITS_PALLET_VALUE, ITU_EAN_CODE) VALUES
(11, 1, '100001', 'AC-1L', 'Aceite de oliva 1L', 'UN', 'Unidad', 1, 1, 1, 8, 8, 30, 'CM', 'Centimetros', 0.0019, 'M3', 'Metros cubicos', 0.95, 'KG', 'Kilogramos', 600, '7701000000011'),
(11, 1, '100001', 'AC-1L', 'Aceite de oliva 1L', 'CJ', 'Caja x12', 1, 12, 12, 26, 34, 32, 'CM', 'Centimetros', 0.0283, 'M3', 'Metros cubicos', 11.6, 'KG', 'Kilogramos', 50, '7701000000028'),
(12, 1, '100002', 'AR-5K', 'Arroz blanco 5kg', 'UN', 'Unidad', 1, 1, 1, 40, 25, 8, 'CM', 'Centimetros', 0.0080, 'M3', 'Metros cubicos', 5.0, 'KG', 'Kilogramos', 200, '7701000000035'),
(13, 1, '100003', 'HA-1K', 'Harina de trigo 1kg', 'UN', 'Unidad', 1, 1, 1, 18, 12, 6, 'CM', 'Centimetros', 0.0013, 'M3', 'Metros cubicos', 1.0, 'KG', 'Kilogramos', 800, '7701000000042'),
(14, 1, '100004', 'CA-500', 'Cafe molido 500g', 'UN', 'Unidad', 1, 1, 1, 15, 10, 6, 'CM', 'Centimetros', 0.0009, 'M3', 'Metros cubicos', 0.5, 'KG', 'Kilogramos', 1200, '7701000000059'),
(21, 2, '200001', 'DE-2L', 'Detergente liquido 2L', 'UN', 'Unidad', 1, 1, 1, 12, 10, 28, 'CM', 'Centimetros', 0.0034, 'M3', 'Metros cubicos', 2.1, 'KG', 'Kilogramos', 300, '7702000000018');

INSERT INTO VIN_STOCK_MAXMIN_VO1 (LPN_ID, LPN_OWNER_ID, LPN_DEPOT_ID, LPN_CODE, LPN_CODE_PARENT, MAI_SKU, MAI_SKU2, MAI_DESCRIPTION, MAI_STOCK_MIN, MAI_STOCK_MAX, LPI_LOT, LPI_EXPIRY_DATE, LPI_QTY, LPI_UOM_ID, UOM_DESCRIPTION, MQE_VALUE, MAI_ITEMTYPE_ID, ITT_DESCRIPTION) VALUES
(101, 1, 1, 'LPN-0101', NULL, '100001', 'AC-1L', 'Aceite de oliva 1L', 10, 100, 'L2601', '2027-01-10', 5, 1, 'Unidad', 1, 2, 'Aceites y bebidas'),
(102, 1, 1, 'LPN-0102', NULL, '100002', 'AR-5K', 'Arroz blanco 5kg', 20, 200, 'L2602', '2027-03-15', 250, 1, 'Unidad', 1, 1, 'Granos y cereales'),
(103, 1, 1, 'LPN-0103', 'PAL-0010', '100003', 'HA-1K', 'Harina de trigo 1kg', 5, 50, 'L2603', '2026-12-28', 2, 1, 'Unidad', 1, 1, 'Granos y cereales'),
(104, 1, 1, 'LPN-0104', 'PAL-0010', '100004', 'CA-500', 'Cafe molido 500g', 10, 80, 'L2605', '2027-05-01', 40, 1, 'Unidad', 1, 2, 'Aceites y bebidas'),
(105, 1, 2, 'LPN-0105', NULL, '100001', 'AC-1L', 'Aceite de oliva 1L', 10, 100, 'L2604', '2027-02-01', 3, 1, 'Unidad', 1, 2, 'Aceites y bebidas'),
(106, 2, 1, 'LPN-0106', NULL, '200001', 'DE-2L', 'Detergente liquido 2L', 5, 60, 'M2601', '2027-01-05', 1, 1, 'Unidad', 1, 3, 'Productos de limpieza');

INSERT INTO VIN_INVENTORY_PROVISIONING_VO1 (LPN_OWNER_ID, LPN_DEPOT_ID, MAI_SKU, MAI_SKU2, MAI_DESCRIPTION, MAI_ITEMTYPE_ID, ITT_DESCRIPTION, MAI_STOCK_MIN, MAI_STOCK_MAX, LPI_QTY) VALUES
(1, 1, '100001', 'AC-1L', 'Aceite de oliva 1L', 2, 'Aceites y bebidas', 10, 100, 5),
(1, 1, '100002', 'AR-5K', 'Arroz blanco 5kg', 1, 'Granos y cereales', 20, 200, 250),
(1, 1, '100003', 'HA-1K', 'Harina de trigo 1kg', 1, 'Granos y cereales', 5, 50, 2),
(1, 1, '100004', 'CA-500', 'Cafe molido 500g', 2, 'Aceites y bebidas', 10, 80, 40),
(1, 2, '100001', 'AC-1L', 'Aceite de oliva 1L', 2, 'Aceites y bebidas', 10, 100, 3),
(2, 1, '200001', 'DE-2L', 'Detergente liquido 2L', 3, 'Productos de limpieza', 5, 60, 1);

INSERT INTO VIN_INVT_EXPIRING_ITEMS_VO1 (LPI_ID, LPI_LOT, LPI_QTY, LPN_CODE, LPN_OWNER_ID, LPN_DEPOT_ID, LPI_ITEM_ID, MAI_SKU, MAI_SKU2, MAI_DESCRIPTION, LPI_EXPIRY_DATE, LPI_CREATED_DATE, EMIT_MARGIN_VALUE, DAYS_LEFT, DAYS_LEFT_TO_OUTBOUND, QST_ID, QST_CODE, QST_NAME) VALUES
(1001, 'L2601', 24, 'LPN-0101', 1, 1, 11, '100001', 'AC-1L', 'Aceite de oliva 1L', '2027-01-10', '2026-07-10', 30, 26, -4, 1, 'DS', 'Disponible'),
(1002, 'L2602', 60, 'LPN-0102', 1, 1, 12, '100002', 'AR-5K', 'Arroz blanco 5kg', '2027-03-15', '2026-09-15', 45, 90, 45, 1, 'DS', 'Disponible'),
(1003, 'L2603', 15, 'LPN-0103', 1, 1, 13, '100003', 'HA-1K', 'Harina de trigo 1kg', '2026-12-28', '2026-06-28', 20, 13, -7, 2, 'CU', 'Cuarentena'),
(1004, 'L2604', 10, 'LPN-0105', 1, 2, 11, '100001', 'AC-1L', 'Aceite de oliva 1L', '2027-02-01', '2026-08-01', 30, 48, 18, 1, 'DS', 'Disponible'),
(1005, 'M2601', 8, 'LPN-0106', 2, 1, 21, '200001', 'DE-2L', 'Detergente liquido 2L', '2027-01-05', '2026-07-05', 15, 21, 6, 1, 'DS', 'Disponible');

INSERT INTO VIN_ITEM_RECALL_VO1 (TRL_ID, TRL_OWNER_ID, TRL_DEPOT_ID, MAI_SKU, MAI_SKU2, MAI_DESCRIPTION, LPN_ID, LPN_CODE, LPI_LOT, LPI_EXPIRY_DATE, ORDER_TYPE, TRL_DOCUMENT, TRL_DOCUMENT2, TRL_PURCHASE_ORDER, TRL_INVOICE, TRL_DATE_TRACKING, TRL_TIME_TRACKING, TRL_QTY, TRL_QTY_PACKING, TRL_PRICE, OBO_ORDER2, CST_CODE, TRL_USER) VALUES
(1, 1, 1, '100001', 'AC-1L', 'Aceite de oliva 1L', 101, 'LPN-0101', 'L2601', '10/01/2027', 'ENTRADA', 'REC-1001', 'GR-5501', 'OC-7001', 'FAC-3001', '2026-11-20 09:15:00', '09:15', 24, 2, 12.5, NULL, NULL, 'jperez'),
(2, 1, 1, '100001', 'AC-1L', 'Aceite de oliva 1L', 101, 'LPN-0101', 'L2601', '10/01/2027', 'SALIDA', 'DES-2001', 'GD-6601', NULL, 'FAC-3101', '2026-12-02 14:40:00', '14:40', 6, 1, 12.5, 'CLI-88', 'C001', 'mgomez'),
(3, 1, 1, '100002', 'AR-5K', 'Arroz blanco 5kg', 102, 'LPN-0102', 'L2602', '15/03/2027', 'ENTRADA', 'REC-1002', 'GR-5502', 'OC-7002', 'FAC-3002', '2026-12-05 10:05:00', '10:05', 60, 5, 30, NULL, NULL, 'jperez'),
(4, 1, 2, '100001', 'AC-1L', 'Aceite de oliva 1L', 105, 'LPN-0105', 'L2604', '01/02/2027', 'ENTRADA', 'REC-1003', 'GR-5503', 'OC-7004', 'FAC-3003', '2026-12-08 11:20:00', '11:20', 10, 1, 12.5, NULL, NULL, 'lruiz'),
(5, 2, 1, '200001', 'DE-2L', 'Detergente liquido 2L', 106, 'LPN-0106', 'M2601', '05/01/2027', 'ENTRADA', 'REC-1004', 'GR-5504', 'OC-8001', 'FAC-8101', '2026-12-10 15:30:00', '15:30', 12, 1, 9.8, NULL, NULL, 'jperez');

INSERT INTO VIN_TRACKING_QA_STATES_VO1 (TQS_ID, TQS_OWNER_ID, TQS_DEPOT_ID, TQS_LPNITEM_ID, TQS_LPN_CODE, TQS_MAI_SKU, TQS_MAI_DESCRIPTION, TQS_LPI_LOT, TQS_LPI_CREATED_DATE, TQS_LPI_EXPIRY_DATE, TQS_LPI_WEIGHT, TQS_LPI_SERIAL, TQS_LPI_QTY, TQS_LPI_UOM_CODE, TQS_OLD_QS_ID, TQS_OLD_QS_CODE, TQS_OLD_QS_NAME, TQS_NEW_QS_ID, TQS_OLD_QUALITY_STATE, TQS_NEW_QUALITY_STATE, TQS_CREATED_BY, TQS_CREATED_ON, TQS_DELETED) VALUES
(1, 1, 1, 1001, 'LPN-0101', '100001', 'Aceite de oliva 1L', 'L2601', '2026-07-10', '2027-01-10', 0.95, NULL, 24, 'UN', 1, 'DS', 'Disponible', 2, 'Disponible', 'Cuarentena', 'jperez', '2026-12-01 09:30:00', 'N'),
(2, 1, 1, 1003, 'LPN-0103', '100003', 'Harina de trigo 1kg', 'L2603', '2026-06-28', '2026-12-28', 1.0, NULL, 15, 'UN', 2, 'CU', 'Cuarentena', 1, 'Cuarentena', 'Disponible', 'mgomez', '2026-12-07 11:00:00', 'N'),
(3, 1, 1, 1002, 'LPN-0102', '100002', 'Arroz blanco 5kg', 'L2602', '2026-09-15', '2027-03-15', 5.0, 'SN-7781', 60, 'UN', 1, 'DS', 'Disponible', 3, 'Disponible', 'Averiado', 'jperez', '2026-12-12 16:45:00', 'N'),
(4, 1, 2, 1004, 'LPN-0105', '100001', 'Aceite de oliva 1L', 'L2604', '2026-08-01', '2027-02-01', 0.95, NULL, 10, 'UN', 1, 'DS', 'Disponible', 2, 'Disponible', 'Cuarentena', 'lruiz', '2026-12-09 08:00:00', 'N'),
(5, 2, 1, 1005, 'LPN-0106', '200001', 'Detergente liquido 2L', 'M2601', '2026-07-05', '2027-01-05', 2.1, NULL, 8, 'UN', 1, 'DS', 'Disponible', 2, 'Disponible', 'Cuarentena', 'jperez', '2026-12-10 10:00:00', 'N');

INSERT INTO VMT_TRAFFIC_CONTROL_VO1 (TTC_ID, TTC_CARRIER_ID, TTC_TRUCKER_ID, TTC_PLANT_ID, TTC_PLATE, TTC_DATE, TTC_CHECK_IN, TTC_CHECK_OUT, TTC_VERSION, TTC_STATE, TTC_DELETED, CRR_UID, CRR_NAME, CRR_STATE, CRR_DELETED, TRK_UID, TRK_NAME, TRK_STATE, TRK_DELETED, PLT_ID, PLT_CODE, PLT_NAME, PLT_STATE, PLT_DELETED, CRR_OWNER_ID, OWN_NAME, OWN_DELETED, OWN_UID, OWN_PCL, OWN_ADDRESS, TTC_TRAILER_PLATE, TTC_CONTAINER, VHT_ID, VHT_NAME) VALUES
(1, 1, 1, 1, 'ABC123', '2026-12-01 07:00:00', '2026-12-01 07:30:00', '2026-12-01 10:15:00', 1, 'CE', 'N', '800111', 'Transportes Sierra', 'A', 'N', '1010', 'Pedro Gil', 'A', 'N', 1, 'PVA', 'Planta Valdemora', 'A', 'N', 1, 'DISTRIBUCIONES RIBERA S.A.', 'N', '900100001', 'PCL1', 'Calle Olmo 4', 'REM-01', 'CONT-4401', 1, 'Camion'),
(2, 2, 2, 1, 'XYZ789', '2026-12-05 08:00:00', '2026-12-05 08:20:00', '2026-12-05 12:00:00', 1, 'CE', 'N', '800222', 'Carga Rapida', 'A', 'N', '1020', 'Ana Torres', 'A', 'N', 1, 'PVA', 'Planta Valdemora', 'A', 'N', 1, 'DISTRIBUCIONES RIBERA S.A.', 'N', '900100001', 'PCL1', 'Calle Olmo 4', NULL, 'CONT-4402', 2, 'Furgon'),
(3, 1, 3, 1, 'DEF456', '2026-12-10 06:30:00', '2026-12-10 06:45:00', NULL, 1, 'AB', 'N', '800111', 'Transportes Sierra', 'A', 'N', '1030', 'Luis Vera', 'A', 'N', 1, 'PVA', 'Planta Valdemora', 'A', 'N', 1, 'DISTRIBUCIONES RIBERA S.A.', 'N', '900100001', 'PCL1', 'Calle Olmo 4', 'REM-03', 'CONT-4403', 1, 'Camion'),
(4, 2, 2, 1, 'GHI321', '2026-12-11 09:00:00', '2026-12-11 09:10:00', '2026-12-11 11:40:00', 1, 'CE', 'N', '800222', 'Carga Rapida', 'A', 'N', '1020', 'Ana Torres', 'A', 'N', 1, 'PVA', 'Planta Valdemora', 'A', 'N', 2, 'COMERCIAL MONTANA LTDA.', 'N', '900200002', 'PCL2', 'Avenida Robles 18', NULL, NULL, 2, 'Furgon');

INSERT INTO VMT_ITEM_PRICING_VO1 (ITPR_ID, ITPR_OWNER_ID, ITPR_DEPOT_ID, ITPR_DESCRIPTION, ITPR_DATE, ITPR_STATE, ITPR_NOTES, ITPR_LINES) VALUES
(1, 1, 1, 'Ajuste de precios diciembre', '2026-12-01', 'A', 'Lista general', 3),
(2, 1, 1, 'Promocion fin de ano', '2026-12-10', 'A', NULL, 1),
(3, 1, 2, 'Ajuste bodega sur', '2026-12-03', 'A', NULL, 1),
(4, 2, 1, 'Precios limpieza', '2026-12-04', 'A', NULL, 1);

INSERT INTO VMT_ITEM_PRICING_LINES_VO1 (ITPL_ID, ITPL_PRICING_ID, ITPL_ITEM_ID, ITPL_ITEM_SKU, ITPL_ITEM_DESCRIPTION, ITPL_PREVIOUS_VALUE, ITPL_NEW_VALUE) VALUES
(1, 1, 11, '100001', 'Aceite de oliva 1L', 12.50, 13.20),
(2, 1, 12, '100002', 'Arroz blanco 5kg', 30.00, 31.50),
(3, 1, 13, '100003', 'Harina de trigo 1kg', 4.20, 4.50),
(4, 2, 14, '100004', 'Cafe molido 500g', 18.00, 15.90),
(5, 3, 11, '100001', 'Aceite de oliva 1L', 12.50, 12.90),
(6, 4, 21, '200001', 'Detergente liquido 2L', 9.80, 10.40);

INSERT INTO VIN_LPN_SETTINGS_VO1 (LST_ID, LST_DOCUMENT, LST_NOTES, LST_OWNER_ID, LST_DEPOT_ID, LST_STATE, LST_DATE, LST_CREATED_BY, LST_CREATED_ON) VALUES
(1, 'AJ-0001', 'Ajuste por conteo ciclico', 1, 1, 'CE', '2026-12-02', 'jperez', '2026-12-02 08:00:00'),
(2, 'AJ-0002', 'Ajuste por averia', 1, 1, 'CE', '2026-12-09', 'mgomez', '2026-12-09 09:00:00'),
(3, 'AJ-0003', 'Ajuste bodega sur', 1, 2, 'CE', '2026-12-08', 'lruiz', '2026-12-08 10:00:00'),
(4, 'AJ-0004', 'Ajuste limpieza', 2, 1, 'CE', '2026-12-10', 'jperez', '2026-12-10 11:00:00');

INSERT INTO VIN_LPN_SETTINGSLINES_VO1 (LSL_ID, LSL_LPNSETTING_ID, LSL_LPNITEM_ID, LSL_LOCATION_TYPE, LSL_LOCATION_ID, LSL_LOCATION, LSL_LPN_ID, LSL_LPN_CODE, LSL_ITEM_ID, LSL_ITEM_SKU, LSL_ITEM_DESCRIPTION, LSL_ITEM_PRICE, LSL_ITEM_QA_STATE_ID, LSL_ITEM_QA_STATE_NAME, LSL_ITEM_LOT, LSL_ITEM_EXPIRY_DATE, LSL_ITEM_CREATED_DATE, LSL_ITEM_SERIAL, LSL_QTY_BEFORE, LSL_QTY, LSL_QTY_AFTER, LSL_UOM_ID, LSL_UOM_DESCRIPTION, LSL_PRICE, LSL_TAXES, LSL_PRICETAX, LSL_PACKAGING, LSL_ITEM_WEIGHT) VALUES
(1, 1, 1001, 'RACK', 501, 'A-01-01', 101, 'LPN-0101', 11, '100001', 'Aceite de oliva 1L', 12.5, 1, 'Disponible', 'L2601', '2027-01-10', '2026-07-10', NULL, 26, -2, 24, 1, 'Unidad', 12.5, 2.38, 14.88, 12, 0.95),
(2, 1, 1002, 'RACK', 502, 'A-01-02', 102, 'LPN-0102', 12, '100002', 'Arroz blanco 5kg', 30, 1, 'Disponible', 'L2602', '2027-03-15', '2026-09-15', NULL, 55, 5, 60, 1, 'Unidad', 30, 5.70, 35.70, 1, 5.0),
(3, 2, 1003, 'PISO', 503, 'B-02-01', 103, 'LPN-0103', 13, '100003', 'Harina de trigo 1kg', 4.2, 2, 'Cuarentena', 'L2603', '2026-12-28', '2026-06-28', NULL, 17, -2, 15, 1, 'Unidad', 4.2, 0.80, 5.00, 1, 1.0),
(4, 3, 1004, 'RACK', 601, 'S-01-01', 105, 'LPN-0105', 11, '100001', 'Aceite de oliva 1L', 12.5, 1, 'Disponible', 'L2604', '2027-02-01', '2026-08-01', NULL, 11, -1, 10, 1, 'Unidad', 12.5, 2.38, 14.88, 12, 0.95),
(5, 4, 1005, 'RACK', 701, 'A-05-01', 106, 'LPN-0106', 21, '200001', 'Detergente liquido 2L', 9.8, 1, 'Disponible', 'M2601', '2027-01-05', '2026-07-05', NULL, 9, -1, 8, 1, 'Unidad', 9.8, 1.86, 11.66, 6, 2.1);

INSERT INTO VMT_CUSTOMERS_VO1 (CST_ID, CST_UID, CST_NAME, CST_CONTACT, CST_CITY_ID, CST_ADDRESS, CST_PHONE1, CST_PHONE2, CST_EMAIL, CST_EDIFACT, CST_DELETED, CST_STATE, CST_EAN13, CST_STRATEGY_ID, CST_CODE, COUNT_STORES, CIT_CODE, CIT_NAME, CIT_STATE, CIT_DELETED, DEP_ID, DEP_CODE, DEP_NAME, DEP_STATE, DEP_DELETED, COU_ID, COU_CODE, COU_NAME, COU_STATE, COU_DELETED, CST_OWNER_ID, OWN_NAME, OWN_DELETED, OWN_UID, OWN_PCL, OWN_ADDRESS, STR_ID, STR_NAME, CSTC_ID, CSTC_NAME) VALUES
(1, '800500001', 'Supermercados La Plaza', 'Rosa Diaz', 1, 'Calle Real 20', '602000001', NULL, 'compras@laplaza.example.com', 'LPZ01', 'N', 'A', '7703000000014', 1, 'C001', 3, 'VAL', 'Valdemora', 'A', 'N', 1, 'CEN', 'Centro', 'A', 'N', 1, 'AL', 'Aldara', 'A', 'N', 1, 'DISTRIBUCIONES RIBERA S.A.', 'N', '900100001', 'PCL1', 'Calle Olmo 4', 1, 'Por fecha de vencimiento', 1, 'Mayorista'),
(2, '800500002', 'Tiendas El Ahorro', 'Mario Leon', 1, 'Avenida Libertad 45', '602000002', NULL, 'pedidos@elahorro.example.com', NULL, 'N', 'A', NULL, NULL, 'C002', 2, 'VAL', 'Valdemora', 'A', 'N', 1, 'CEN', 'Centro', 'A', 'N', 1, 'AL', 'Aldara', 'A', 'N', 1, 'DISTRIBUCIONES RIBERA S.A.', 'N', '900100001', 'PCL1', 'Calle Olmo 4', NULL, NULL, 2, 'Minorista'),
(3, '800500003', 'Minimercado San Roque', 'Elena Paz', 2, 'Plaza San Roque 2', '602000003', NULL, NULL, NULL, 'N', 'A', NULL, NULL, 'C003', 1, 'ALC', 'Puerto Alcena', 'A', 'N', 2, 'COS', 'Costa', 'A', 'N', 1, 'AL', 'Aldara', 'A', 'N', 1, 'DISTRIBUCIONES RIBERA S.A.', 'N', '900100001', 'PCL1', 'Calle Olmo 4', NULL, NULL, 2, 'Minorista'),
(4, '800600001', 'Ferreteria Central', 'Raul Gomez', 1, 'Calle Hierro 7', '602000004', NULL, NULL, NULL, 'N', 'A', NULL, NULL, 'C101', 1, 'VAL', 'Valdemora', 'A', 'N', 1, 'CEN', 'Centro', 'A', 'N', 1, 'AL', 'Aldara', 'A', 'N', 2, 'COMERCIAL MONTANA LTDA.', 'N', '900200002', 'PCL2', 'Avenida Robles 18', NULL, NULL, NULL, NULL),
(5, '800700001', 'Hotel Bahia', 'Sara Luna', 2, 'Paseo Maritimo 1', '602000005', NULL, NULL, NULL, 'N', 'A', NULL, NULL, 'C201', 1, 'ALC', 'Puerto Alcena', 'A', 'N', 2, 'COS', 'Costa', 'A', 'N', 2, 'BE', 'Berimar', 'A', 'N', 3, 'ALIMENTOS DEL PUERTO S.A.', 'N', '900300003', 'PCL3', 'Muelle 3', NULL, NULL, NULL, NULL);

INSERT INTO VOB_PACKING_LIST_CXS_VO1 (PRO_ID, OBO_ID, OBO_CST_ID, OBO_SOLDTO_NAME, OBO_SOLDTO_ADDRESS, OBO_SOLDTO_CITY, OBO_SHIPTO_CODE, OBO_SHIPTO_NAME, OBO_TRACKING_NUMBER, OBO_INVOICE, OBO_ORDER, OBO_PURCHASE_ORDER, PKO_EACH_QTY, PKO_CASE_COUNT) VALUES
(1, 3001, 1, 'Supermercados La Plaza', 'Calle Real 20', 'Valdemora', 'T001', 'Supermercados La Plaza', 'GUIA-9001', 'FAC-3101', 'PED-3001', 'OC-CLI-501', 16, 2),
(1, 3006, 2, 'Tiendas El Ahorro', 'Avenida Libertad 45', 'Valdemora', 'T010', 'Tiendas El Ahorro', 'GUIA-9006', 'FAC-3106', 'PED-3006', 'OC-CLI-510', 12, 1),
(2, 3007, 1, 'Supermercados La Plaza', 'Calle Real 20', 'Valdemora', 'T002', 'Tienda Sur', 'GUIA-9007', 'FAC-3107', 'PED-3007', 'OC-CLI-515', 24, 2),
(3, 3005, 4, 'Ferreteria Central', 'Calle Hierro 7', 'Valdemora', 'L001', 'Local Principal', 'GUIA-9005', 'FAC-3105', 'PED-3005', 'OC-CLI-520', 8, 1);

INSERT INTO VOB_OUTBOUNDORDERS_PLANNING_VO1 (OBO_OWNER_ID, OWN_NAME, OBO_DEPOT_ID, DPT_CODE, DPT_NAME, TPS_ID, OBO_ID, OBO_ORDER, OBO_ORDER2, OBO_INVOICE, OBO_TRACKING_NUMBER, OBO_ORDER_DATE, TPS_CONFIRMATION_DATE, OBO_STATE, OOS_DESCRIPTION, OBT_CODE2, OBT_DESCRIPTION, CST_CODE, CST_NAME, CIT_NAME, STR_NAME, OBO_STORE_TOWN, OBO_STORE_NEIGHBORHOOD, OBO_STORE_ADDRESS, OBO_STORE_PHONE, MAI_SKU, MAI_DESCRIPTION, ITT_DESCRIPTION, ITC_DESCRIPTION, OOL_QTY, OOL_QTY_BOOKED, OOL_QTY_DELIVERY, OOL_PRICETAX, ITU_WEIGHT_VALUE, ITU_VOLUME_VALUE, TTC_PLATE, TRK_NAME, CRR_NAME) VALUES
(1, 'DISTRIBUCIONES RIBERA S.A.', 1, 'BN', 'Bodega Norte', 5001, 3001, 'PED-3001', 'CLI-88', 'FAC-3101', 'GUIA-9001', '2026-11-28', '2026-12-01 10:00:00', 'DE', 'Despachado', 'VT', 'Venta', 'C001', 'Supermercados La Plaza', 'Valdemora', 'Tienda Centro', 'Valdemora', 'Centro', 'Calle Real 20', '602000001', '100001', 'Aceite de oliva 1L', 'Aceites y bebidas', 'Despensa', 6, 6, 6, 14.88, 5.7, 0.0114, 'ABC123', 'Pedro Gil', 'Transportes Sierra'),
(1, 'DISTRIBUCIONES RIBERA S.A.', 1, 'BN', 'Bodega Norte', 5001, 3001, 'PED-3001', 'CLI-88', 'FAC-3101', 'GUIA-9001', '2026-11-28', '2026-12-01 10:00:00', 'DE', 'Despachado', 'VT', 'Venta', 'C001', 'Supermercados La Plaza', 'Valdemora', 'Tienda Centro', 'Valdemora', 'Centro', 'Calle Real 20', '602000001', '100002', 'Arroz blanco 5kg', 'Granos y cereales', 'Despensa', 10, 10, 10, 35.70, 50, 0.08, 'ABC123', 'Pedro Gil', 'Transportes Sierra'),
(1, 'DISTRIBUCIONES RIBERA S.A.', 1, 'BN', 'Bodega Norte', NULL, 3002, 'PED-3002', 'CLI-90', NULL, NULL, '2026-12-08', NULL, 'PE', 'Pendiente', 'VT', 'Venta', 'C002', 'Tiendas El Ahorro', 'Valdemora', 'Tienda Norte', 'Valdemora', 'Norte', 'Avenida Libertad 45', '602000002', '100003', 'Harina de trigo 1kg', 'Granos y cereales', 'Panaderia', 40, 15, 0, 5.00, 40, 0.052, NULL, NULL, NULL),
(1, 'DISTRIBUCIONES RIBERA S.A.', 1, 'BN', 'Bodega Norte', NULL, 3003, 'PED-3003', 'TR-12', NULL, NULL, '2026-12-12', NULL, 'PR', 'En proceso', 'TR', 'Traslado', 'C001', 'Supermercados La Plaza', 'Valdemora', 'Tienda Sur', 'Valdemora', 'Sur', 'Calle Sol 8', '602000011', '100004', 'Cafe molido 500g', 'Aceites y bebidas', 'Bebidas calientes', 50, 40, 0, 21.00, 25, 0.045, NULL, NULL, NULL),
(1, 'DISTRIBUCIONES RIBERA S.A.', 2, 'BS', 'Bodega Sur', 5004, 3004, 'PED-3004', 'CLI-93', 'FAC-3104', 'GUIA-9004', '2026-12-09', '2026-12-10 09:00:00', 'DE', 'Despachado', 'VT', 'Venta', 'C003', 'Minimercado San Roque', 'Puerto Alcena', 'San Roque', 'Puerto Alcena', 'Costa', 'Plaza San Roque 2', '602000003', '100001', 'Aceite de oliva 1L', 'Aceites y bebidas', 'Despensa', 4, 4, 4, 14.88, 3.8, 0.0076, 'XYZ789', 'Ana Torres', 'Carga Rapida'),
(2, 'COMERCIAL MONTANA LTDA.', 1, 'BN', 'Bodega Norte', 5005, 3005, 'PED-3005', 'CLI-M7', 'FAC-3105', 'GUIA-9005', '2026-12-09', '2026-12-10 14:00:00', 'DE', 'Despachado', 'DV', 'Devolucion a proveedor', 'C101', 'Ferreteria Central', 'Valdemora', 'Local Principal', 'Valdemora', 'Centro', 'Calle Hierro 7', '602000004', '200001', 'Detergente liquido 2L', 'Productos de limpieza', 'Hogar', 20, 8, 8, 11.66, 42, 0.068, 'GHI321', 'Ana Torres', 'Carga Rapida');

INSERT INTO VIN_INBOUND_PACKINGSLIP_VO4 (TPS_OWNER_ID, TPS_DEPOT_ID, IBO_ID, IBO_ORDER, PRV_NAME, IBT_DESCRIPTION, TPS_DATE, IOS_DESCRIPTION, TPS_ID, TPS_DOCUMENT, TPS_DOCUMENT2, MAI_SKU, MAI_DESCRIPTION, ITT_DESCRIPTION, ITC_DESCRIPTION, TTC_PLATE, TRK_NAME, CRR_NAME, IOL_QTY, PSL_QTY_PR, IOL_QTY_REMAINING, IOL_PRICETAX) VALUES
(1, 1, 4001, 'OC-7001', 'Olivares del Sur', 'Compra nacional', '2026-11-20 09:00:00', 'Recibido', 6001, 'REC-1001', 'GR-5501', '100001', 'Aceite de oliva 1L', 'Aceites y bebidas', 'Despensa', 'ABC123', 'Pedro Gil', 'Transportes Sierra', 24, 24, 0, 14.88),
(1, 1, 4001, 'OC-7001', 'Olivares del Sur', 'Compra nacional', '2026-11-20 09:00:00', 'Recibido', 6001, 'REC-1001', 'GR-5501', '100004', 'Cafe molido 500g', 'Aceites y bebidas', 'Bebidas calientes', 'ABC123', 'Pedro Gil', 'Transportes Sierra', 40, 40, 0, 21.00),
(1, 1, 4002, 'OC-7002', 'Molinos del Valle', 'Compra nacional', '2026-12-05 10:00:00', 'Recibido', 6002, 'REC-1002', 'GR-5502', '100002', 'Arroz blanco 5kg', 'Granos y cereales', 'Despensa', 'XYZ789', 'Ana Torres', 'Carga Rapida', 60, 60, 0, 35.70),
(1, 1, 4003, 'OC-7003', 'Molinos del Valle', 'Importacion', '2026-12-11 11:00:00', 'Parcial', 6003, 'REC-1005', 'GR-5505', '100003', 'Harina de trigo 1kg', 'Granos y cereales', 'Panaderia', 'DEF456', 'Luis Vera', 'Transportes Sierra', 30, 15, 15, NULL),
(1, 2, 4004, 'OC-7004', 'Olivares del Sur', 'Compra nacional', '2026-12-08 11:20:00', 'Recibido', 6004, 'REC-1003', 'GR-5503', '100001', 'Aceite de oliva 1L', 'Aceites y bebidas', 'Despensa', 'XYZ789', 'Ana Torres', 'Carga Rapida', 10, 10, 0, 14.88),
(2, 1, 4005, 'OC-8001', 'Quimicos Andinos', 'Compra nacional', '2026-12-10 15:30:00', 'Recibido', 6005, 'REC-1004', 'GR-5504', '200001', 'Detergente liquido 2L', 'Productos de limpieza', 'Hogar', 'GHI321', 'Ana Torres', 'Carga Rapida', 12, 12, 0, 11.66);

INSERT INTO TIB_INBOUND_CONTAINERS_VO1 (IOL_ID, TPS_ID, TPS_DATE, IBO_ORDER, IBO_INVOICE, TTC_PLATE, TTC_CONTAINER, MAI_SKU, MAI_DESCRIPTION, IOL_QTY, IOL_QTY_CS, IOL_QTY_RECEIVED, IOL_QTY_RECEIVED_CS) VALUES
(1, 6001, '2026-11-20 09:00:00', 'OC-7001', 'FAC-3001', 'ABC123', 'CONT-4401', '100001', 'Aceite de oliva 1L', 24, 2, 24, 2),
(2, 6001, '2026-11-20 09:00:00', 'OC-7001', 'FAC-3001', 'ABC123', 'CONT-4401', '100004', 'Cafe molido 500g', 40, 4, 40, 4),
(3, 6002, '2026-12-05 10:00:00', 'OC-7002', 'FAC-3002', 'XYZ789', 'CONT-4402', '100002', 'Arroz blanco 5kg', 60, 5, 60, 5),
(4, 6003, '2026-12-11 11:00:00', 'OC-7003', NULL, 'DEF456', 'CONT-4403', '100003', 'Harina de trigo 1kg', 30, 3, 15, NULL),
(5, 6005, '2026-12-10 15:30:00', 'OC-8001', 'FAC-8101', 'GHI321', NULL, '200001', 'Detergente liquido 2L', 12, 1, 12, 1);

INSERT INTO VIN_LPNITEMS_VO6 (MAI_ID, LPN_OWNER_ID, LPN_DEPOT_ID, MAI_SKU, MAI_DESCRIPTION, ITT_DESCRIPTION, ITC_DESCRIPTION, ITU_M3, LPI_QTY, LPI_M3) VALUES
(11, 1, 1, '100001', 'Aceite de oliva 1L', 'Aceites y bebidas', 'Despensa', 0.0019, 24, 0.0456),
(12, 1, 1, '100002', 'Arroz blanco 5kg', 'Granos y cereales', 'Despensa', 0.0080, 60, 0.48),
(13, 1, 1, '100003', 'Harina de trigo 1kg', 'Granos y cereales', 'Panaderia', 0.0013, 15, 0.0195),
(14, 1, 1, '100004', 'Cafe molido 500g', 'Aceites y bebidas', 'Bebidas calientes', 0.0009, 40, 0.036),
(11, 1, 2, '100001', 'Aceite de oliva 1L', 'Aceites y bebidas', 'Despensa', 0.0019, 10, 0.019),
(21, 2, 1, '200001', 'Detergente liquido 2L', 'Productos de limpieza', 'Hogar', 0.0034, 8, 0.0272);

INSERT INTO VIN_LPNITEMS_HISTORY_VO1 (LIH_OWNER_ID, LIH_DEPOT_ID, LIH_DATE, LOCATION_COUNT, LPN_COUNT, SKU_COUNT, LPI_QTY_SUM, MAI_PRICE_SUM) VALUES
(1, 1, '2026-12-01', 12, 15, 4, 520, 8150.50),
(1, 1, '2026-12-05', 13, 16, 4, 540, 8420.00),
(1, 1, '2026-12-10', 11, 14, 4, 495, 7800.25),
(1, 1, '2026-12-14', 10, 12, 3, 430, 6900.00),
(1, 2, '2026-12-10', 3, 3, 1, 40, 500.00),
(2, 1, '2026-12-10', 4, 5, 2, 75, 900.00);

INSERT INTO VIN_LPNITEMS_HISTORY_VO2 (LIH_OWNER_ID, LIH_DEPOT_ID, LIH_DATE, MAI_SKU, MAI_DESCRIPTION, ITT_DESCRIPTION, ITC_NAME, ITU_VOLUME_VALUE, ITU_VOLUME_UOM_CODE, LPI_EACH_QTY, UOM_DESCRIPTION, TOTAL) VALUES
(1, 1, '2026-12-10', '100001', 'Aceite de oliva 1L', 'Aceites y bebidas', 'Despensa', 0.0019, 'M3', 24, 'Unidad', 0.0456),
(1, 1, '2026-12-10', '100002', 'Arroz blanco 5kg', 'Granos y cereales', 'Despensa', 0.0080, 'M3', 60, 'Unidad', 0.48),
(1, 1, '2026-12-14', '100001', 'Aceite de oliva 1L', 'Aceites y bebidas', 'Despensa', 0.0019, 'M3', 20, 'Unidad', 0.038),
(1, 1, '2026-12-14', '100003', 'Harina de trigo 1kg', 'Granos y cereales', 'Panaderia', 0.0013, 'M3', 15, 'Unidad', 0.0195),
(1, 2, '2026-12-10', '100001', 'Aceite de oliva 1L', 'Aceites y bebidas', 'Despensa', 0.0019, 'M3', 10, 'Unidad', 0.019),
(2, 1, '2026-12-10', '200001', 'Detergente liquido 2L', 'Productos de limpieza', 'Hogar', 0.0034, 'M3', 8, 'Unidad', 0.0272);

INSERT INTO VOB_BACKORDER_VO1 (OBO_ID, OBO_ORDER, CST_NAME, STR_NAME, MAI_SKU, MAI_DESCRIPTION, OOL_QTY, LPI_QTY, LPI_QTY_AVAILABLE) VALUES
(3002, 'PED-3002', 'Tiendas El Ahorro', 'Tienda Norte', '100003', 'Harina de trigo 1kg', 40, 15, 15),
(3002, 'PED-3002', 'Tiendas El Ahorro', 'Tienda Norte', '100002', 'Arroz blanco 5kg', 80, 60, 50),
(3003, 'PED-3003', 'Supermercados La Plaza', 'Tienda Sur', '100004', 'Cafe molido 500g', 50, 40, 30),
(3005, 'PED-3005', 'Ferreteria Central', 'Local Principal', '200001', 'Detergente liquido 2L', 20, 8, 8);

INSERT INTO VOB_OUTBOUND_ORDERLINES_VO5 (OBO_ID, OBO_OWNER_ID, OBO_DEPOT_ID, OOL_UOM_ID, OOL_ITEM_ID, OBT_ID, OBO_ORDER, OBO_ORDER2, OBT_DESCRIPTION, MAI_SKU, MAI_DESCRIPTION, UOM_DESCRIPTION, OOL_QTY, OOL_QTY_BOOKED, OOL_QTY_PICKED, OOL_REFERENCE, OOL_REFERENCE2, OOL_NOTES, OOL_REFERENCE3) VALUES
(3101, 1, 1, 1, 11, 3, 'MAQ-0001', 'CLI-M1', 'Maquila', '100001', 'Aceite de oliva 1L', 'Unidad', 100, 100, 80, 'ETQ-NAV', 'KIT-01', 'Etiquetar para fin de ano', NULL),
(3101, 1, 1, 1, 12, 3, 'MAQ-0001', 'CLI-M1', 'Maquila', '100002', 'Arroz blanco 5kg', 'Unidad', 50, 50, 50, 'ETQ-NAV', 'KIT-02', 'Armar canasta', NULL),
(3102, 1, 1, 1, 14, 3, 'MAQ-0002', 'CLI-M2', 'Maquila', '100004', 'Cafe molido 500g', 'Unidad', 60, 60, 0, 'REEMPAQUE', 'KIT-03', 'Reempacar en cajas de 6', NULL),
(3103, 1, 2, 1, 11, 3, 'MAQ-0003', 'CLI-M3', 'Maquila', '100001', 'Aceite de oliva 1L', 'Unidad', 30, 30, 30, 'ETQ-PROMO', 'KIT-04', 'Promocion 2x1', NULL),
(3104, 2, 1, 1, 21, 4, 'MAQ-0004', 'CLI-M4', 'Maquila', '200001', 'Detergente liquido 2L', 'Unidad', 24, 24, 12, 'ETQ-HOGAR', 'KIT-05', 'Paquete hogar', NULL);

INSERT INTO VOB_OUTBOUND_PACKINGSLIP_VO2 (OBO_OWNER_ID, OBO_DEPOT_ID, TPS_ID, OBO_ID, OBO_ORDER, OBO_ORDER2, OBO_PURCHASE_ORDER, OBO_INVOICE, CST_NAME, STR_NAME, CRR_NAME, TTC_PLATE, OBO_TRACKING_NUMBER, OBO_ORDER_DATE, TPS_DATE, OBT_CODE, OBO_CREATED_BY, PSL_ITEM_ID, PSL_ITEM_SKU, PSL_ITEM_DESCRIPTION, PSL_LOT, PSL_CREATED_DATE, PSL_EXPIRY_DATE, PSL_SERIAL, PSL_QTY_PR, PSL_QTY_SC, PSL_ITEM_PACKAGING, PSL_PRICE) VALUES
(1, 1, 5001, 3001, 'PED-3001', 'CLI-88', 'OC-CLI-501', 'FAC-3101', 'Supermercados La Plaza', 'Tienda Centro', 'Transportes Sierra', 'ABC123', 'GUIA-9001', '2026-11-28', '2026-12-01 10:00:00', 'VTA', 'mgomez', 11, '100001', 'Aceite de oliva 1L', 'L2601', '2026-07-10', '2027-01-10', NULL, 6, 1, 6, 12.50),
(1, 1, 5001, 3001, 'PED-3001', 'CLI-88', 'OC-CLI-501', 'FAC-3101', 'Supermercados La Plaza', 'Tienda Centro', 'Transportes Sierra', 'ABC123', 'GUIA-9001', '2026-11-28', '2026-12-01 10:00:00', 'VTA', 'mgomez', 12, '100002', 'Arroz blanco 5kg', 'L2602', '2026-09-15', '2027-03-15', NULL, 10, 2, 5, 30.00),
(1, 1, 5002, 3006, 'PED-3006', 'CLI-95', 'OC-CLI-510', 'FAC-3106', 'Tiendas El Ahorro', 'Tienda Norte', 'Carga Rapida', 'XYZ789', 'GUIA-9006', '2026-12-08', '2026-12-09 09:30:00', 'VTA', 'jperez', 13, '100003', 'Harina de trigo 1kg', 'L2603', '2026-06-28', '2026-12-28', NULL, 12, 1, 12, 4.20),
(1, 1, 5003, 3007, 'PED-3007', 'CLI-97', 'OC-CLI-515', 'FAC-3107', 'Supermercados La Plaza', 'Tienda Sur', 'Transportes Sierra', 'DEF456', 'GUIA-9007', '2026-12-12', '2026-12-14 08:15:00', 'VTA', 'mgomez', 14, '100004', 'Cafe molido 500g', 'L2605', '2026-11-01', '2027-05-01', 'SN-0042', 24, 4, 6, 18.00),
(1, 2, 5004, 3004, 'PED-3004', 'CLI-93', 'OC-CLI-512', 'FAC-3104', 'Minimercado San Roque', 'San Roque', 'Carga Rapida', 'XYZ789', 'GUIA-9004', '2026-12-09', '2026-12-10 09:00:00', 'VTA', 'lruiz', 11, '100001', 'Aceite de oliva 1L', 'L2604', '2026-08-01', '2027-02-01', NULL, 4, 1, 4, 12.50),
(2, 1, 5005, 3005, 'PED-3005', 'CLI-M7', 'OC-CLI-520', 'FAC-3105', 'Ferreteria Central', 'Local Principal', 'Carga Rapida', 'GHI321', 'GUIA-9005', '2026-12-09', '2026-12-10 14:00:00', 'DEV', 'jperez', 21, '200001', 'Detergente liquido 2L', 'M2601', '2026-07-05', '2027-01-05', NULL, 8, 1, 8, 9.80);

INSERT INTO VOB_OUT_PACKINGSLIP_FULL_VO1 (TPS_ID, TPS_DATE, TPS_ORDER_TYPE, TPS_ORDER_ID, TPS_OWNER_ID, TPS_DEPOT_ID, TPS_PLATFORM_ID, TPS_TRAFICCONTROL_ID, TPS_NOTES, TPS_STATE, OBO_ID, OBO_OUTBOUNDTYPE_ID, OBT_DESCRIPTION, OBO_ORDER, OBO_ORDER2, OBO_PURCHASE_ORDER, TTC_PLATE, TRK_NAME, PTF_DESCRIPTION, CST_NAME, CST_UID, STR_CODE, STR_NAME, STR_ADDRESS, CIT_NAME, OWN_NAME, OWN_UID, OWN_ADDRESS, OWN_PHONE1, OWN_PHONE2, POL_OUTBOUNDORDER_ID, CASES, PCL_WEIGHT, PRO_IDS, MAI_ID, MAI_DESCRIPTION, MAI_SKU, MAI_SKU2, PSL_LOT, PSL_CREATED_DATE, PSL_EXPIRY_DATE, PSL_SERIAL, PSL_QST_CODE, PSL_PRICETAX, PSL_QTY_PR, PSL_QTY_SC, PSL_UOM_PR, ITT_DESCRIPTION, ITT_CODE, OBO_STORE_TOWN, OBO_STORE_NEIGHBORHOOD, CST_PHONE1, OBO_STORE_PHONE) VALUES
(5001, '2026-12-01 10:00:00', 'OBO', 3001, 1, 1, 1, 1, NULL, 'CE', 3001, 1, 'Venta', 'PED-3001', 'CLI-88', 'OC-CLI-501', 'ABC123', 'Pedro Gil', 'Muelle 1', 'Supermercados La Plaza', '800500001', 'T001', 'Tienda Centro', 'Calle Real 20', 'Valdemora', 'DISTRIBUCIONES RIBERA S.A.', '900100001', 'Calle Olmo 4', '601000001', NULL, 3001, 1, 6, '1', 11, 'Aceite de oliva 1L', '100001', 'AC-1L', 'L2601', '2026-07-10', '2027-01-10', NULL, 'DS', 14.88, 6, 1, 'UN', 'Aceites y bebidas', 'ACE', 'Valdemora', 'Centro', '602000001', '602000001'),
(5001, '2026-12-01 10:00:00', 'OBO', 3001, 1, 1, 1, 1, NULL, 'CE', 3001, 1, 'Venta', 'PED-3001', 'CLI-88', 'OC-CLI-501', 'ABC123', 'Pedro Gil', 'Muelle 1', 'Supermercados La Plaza', '800500001', 'T001', 'Tienda Centro', 'Calle Real 20', 'Valdemora', 'DISTRIBUCIONES RIBERA S.A.', '900100001', 'Calle Olmo 4', '601000001', NULL, 3001, 1, 50, '1', 12, 'Arroz blanco 5kg', '100002', 'AR-5K', 'L2602', '2026-09-15', '2027-03-15', NULL, 'DS', 35.70, 10, 2, 'UN', 'Granos y cereales', 'GRA', 'Valdemora', 'Centro', '602000001', '602000001'),
(5002, '2026-12-09 09:30:00', 'OBO', 3006, 1, 1, 2, 2, NULL, 'CE', 3006, 1, 'Venta', 'PED-3006', 'CLI-95', 'OC-CLI-510', 'XYZ789', 'Ana Torres', 'Muelle 2', 'Tiendas El Ahorro', '800500002', 'T010', 'Tienda Norte', 'Avenida Libertad 45', 'Valdemora', 'DISTRIBUCIONES RIBERA S.A.', '900100001', 'Calle Olmo 4', '601000001', NULL, 3006, 1, 12, '1', 13, 'Harina de trigo 1kg', '100003', 'HA-1K', 'L2603', '2026-06-28', '2026-12-28', NULL, 'DS', 5.00, 12, 1, 'UN', 'Granos y cereales', 'GRA', 'Valdemora', 'Norte', '602000002', '602000002'),
(5004, '2026-12-10 09:00:00', 'OBO', 3004, 1, 2, 3, NULL, NULL, 'CE', 3004, 1, 'Venta', 'PED-3004', 'CLI-93', 'OC-CLI-512', 'XYZ789', 'Ana Torres', 'Muelle 3', 'Minimercado San Roque', '800500003', 'T020', 'San Roque', 'Plaza San Roque 2', 'Puerto Alcena', 'DISTRIBUCIONES RIBERA S.A.', '900100001', 'Calle Olmo 4', '601000001', NULL, 3004, 1, 4, '2', 11, 'Aceite de oliva 1L', '100001', 'AC-1L', 'L2604', '2026-08-01', '2027-02-01', NULL, 'DS', 14.88, 4, 1, 'UN', 'Aceites y bebidas', 'ACE', 'Puerto Alcena', 'Costa', '602000003', '602000003'),
(5005, '2026-12-10 14:00:00', 'OBO', 3005, 2, 1, 1, 4, NULL, 'CE', 3005, 4, 'Devolucion a proveedor', 'PED-3005', 'CLI-M7', 'OC-CLI-520', 'GHI321', 'Ana Torres', 'Muelle 1', 'Ferreteria Central', '800600001', 'L001', 'Local Principal', 'Calle Hierro 7', 'Valdemora', 'COMERCIAL MONTANA LTDA.', '900200002', 'Avenida Robles 18', '601000002', NULL, 3005, 1, 17, '3', 21, 'Detergente liquido 2L', '200001', 'DE-2L', 'M2601', '2026-07-05', '2027-01-05', NULL, 'DS', 11.66, 8, 1, 'UN', 'Productos de limpieza', 'LIM', 'Valdemora', 'Centro', '602000004', '602000004');

USE pk_tasks;

INSERT INTO TASKS (TSK_ID, TSK_OWNER_ID, TSK_DEPOT_ID, TSK_TASKTYPE_ID, TSK_NAME, TSK_CREATED_ON, USR_NAME, TSK_STATE, TSK_ENABLED_DATE, TSK_ELAPSED_TIME, TSK_LINES, TSK_QTY) VALUES
(1, 1, 1, 1, 'Recibir OC-7002', '2026-12-05 09:40:00', 'jperez', 'CP', '2026-12-05 09:45:00', '00:35:00', '1', 60),
(2, 1, 1, 2, 'Ubicar REC-1002', '2026-12-05 10:30:00', 'jperez', 'CP', '2026-12-05 10:35:00', '00:20:00', '1', 60),
(3, 1, 1, 3, 'Preparar PED-3006', '2026-12-08 15:00:00', 'mgomez', 'CP', '2026-12-08 15:05:00', '00:45:00', '1', 12),
(4, 1, 1, 3, 'Preparar PED-3002', '2026-12-12 08:00:00', 'mgomez', 'AC', '2026-12-12 08:10:00', '00:15:00', '2', 55),
(5, 1, 1, 4, 'Despachar PED-3007', '2026-12-14 07:30:00', 'jperez', 'PE', NULL, NULL, '1', 24),
(6, 1, 1, 3, 'Preparar PED-3003', '2026-12-14 09:00:00', 'lruiz', 'PS', '2026-12-14 09:05:00', '00:05:00', '1', 50),
(7, 1, 1, 2, 'Ubicar REC-1005', '2026-12-11 12:00:00', 'lruiz', 'CA', NULL, NULL, '1', 15),
(8, 1, 2, 3, 'Preparar PED-3004', '2026-12-09 14:00:00', 'lruiz', 'CP', '2026-12-09 14:05:00', '00:30:00', '1', 4),
(9, 2, 1, 4, 'Despachar PED-3005', '2026-12-10 13:00:00', 'jperez', 'CP', '2026-12-10 13:05:00', '00:40:00', '1', 8);
