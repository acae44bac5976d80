-- The question database: Table1 holds one row per question. IDs follow the ranges of the
-- sub-element buttons (T1A is 1-10 ... E0A is 1604-1614). CFR Text and Illustration may be NULL;
-- Illustration is a bare file name shown from Illustrations/<name>.gif.
CREATE TABLE Table1 (
    "ID" INTEGER PRIMARY KEY,
    "Question Number" TEXT,
    "Question" TEXT,
    "Answer A" TEXT,
    "Answer B" TEXT,
    "Answer C" TEXT,
    "Answer D" TEXT,
    "Answer" TEXT,
    "CFR Text" TEXT,
    "Illustration" TEXT
);
INSERT INTO Table1 VALUES (1, 'T1A01', 'Which agency regulates the Amateur Radio Service in the United States?',
    'The Federal Communications Commission', 'The Department of Commerce', 'The State Department', 'The local city council', 'A',
    '97.1 Basis and purpose. The rules in this part provide an amateur radio service.', NULL);
INSERT INTO Table1 VALUES (2, 'T1A02', 'Which part of the FCC rules contains the rules for the Amateur Radio Service?',
    'Part 73', 'Part 95', 'Part 97', 'Part 15', 'C', NULL, NULL);
INSERT INTO Table1 VALUES (3, 'T1A03', 'Which component is shown in figure T1?',
    'A resistor', 'A capacitor', 'An inductor', 'A transistor', 'B', NULL, 'T1');
INSERT INTO Table1 VALUES (392, 'G1A01', 'What is the meaning of the term "band edge"?',
    'The highest or lowest frequency of a band', 'A filter setting', 'A transmitter fault', 'An antenna part', 'A', NULL, NULL);
INSERT INTO Table1 VALUES (393, 'G1A02', 'Which mode is most used for long-distance voice contacts on the HF bands?',
    'FM', 'Single sideband', 'AM broadcast', 'Packet', 'B', NULL, NULL);
INSERT INTO Table1 VALUES (394, 'G1A03', 'What unit measures electrical resistance?',
    'Volt', 'Ampere', 'Watt', 'Ohm', 'D', NULL, NULL);
INSERT INTO Table1 VALUES (874, 'E1A01', 'What is the frequency of the second harmonic of 7 MHz?',
    '3.5 MHz', '14 MHz', '21 MHz', '28 MHz', 'B', NULL, NULL);
INSERT INTO Table1 VALUES (875, 'E1A02', 'What is the wavelength of a 10 MHz signal in free space?',
    '10 meters', '20 meters', '30 meters', '40 meters', 'C', NULL, NULL);
INSERT INTO Table1 VALUES (876, 'E1A03', 'What is the impedance of an ideal open circuit?',
    'Infinite', 'Zero', '50 ohms', '75 ohms', 'A', NULL, NULL);
