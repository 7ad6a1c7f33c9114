-- Sample data: two houses; the first (the default of the setting PHaus) has two buildings with two floors each.
INSERT INTO haeuser (id, haus, kennung) VALUES
    ('7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a01', 'Krh. Musterstadt', 'MU'),
    ('7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a02', 'Klinik Beispielheim', 'BH');

INSERT INTO raeume (id, haus, gebaeude, etage, raumnr, sapnr, raumart, bemerkung) VALUES
    ('5e1a0000-0000-4000-8000-000000000001', '7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a01', 'A0', 'EG', '045', 'KR-MUS-A0-EG-45', 'Labor', NULL),
    ('5e1a0000-0000-4000-8000-000000000002', '7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a01', 'A0', 'EG', '046', 'KR-MUS-A0-EG-46', 'Büro', NULL),
    ('5e1a0000-0000-4000-8000-000000000003', '7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a01', 'A0', '1.OG', '112', 'KR-MUS-A0-1OG-112', 'Patientenzimmer', NULL),
    ('5e1a0000-0000-4000-8000-000000000004', '7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a01', 'B1', 'EG', '010', 'KR-MUS-B1-EG-10', 'OP-Saal', 'Nur nach Absprache'),
    ('5e1a0000-0000-4000-8000-000000000005', '7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a01', 'B1', '2.OG', '201', 'KR-MUS-B1-2OG-201', 'Station', NULL),
    ('5e1a0000-0000-4000-8000-000000000006', '7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a02', 'H', 'UG', '001', 'KL-BSP-H-UG-1', 'Technik', NULL);
