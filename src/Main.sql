-- The [Main] table of airports. The build turns this file into ZalneVan.sdf beside ZalneVan.exe.
-- Columns stay in the order that Frm_Main.GenerateResult reads them; empty values are ''.
CREATE TABLE [Main] (
    [ID] INTEGER PRIMARY KEY,
    [IATA] NVARCHAR(3),
    [ICAO] NVARCHAR(4),
    [Country] NVARCHAR(60),
    [Airport] NVARCHAR(100),
    [City] NVARCHAR(100),
    [Region] NVARCHAR(100),
    [URL] NVARCHAR(200)
);

INSERT INTO [Main] ([IATA], [ICAO], [Country], [Airport], [City], [Region], [URL]) VALUES
('ATL', 'KATL', 'United States', 'Hartsfield-Jackson Atlanta International Airport', 'Atlanta', 'Georgia', 'www.atl.com'),
('LAX', 'KLAX', 'United States', 'Los Angeles International Airport', 'Los Angeles', 'California', 'www.flylax.com'),
('ORD', 'KORD', 'United States', 'O''Hare International Airport', 'Chicago', 'Illinois', ''),
('JFK', 'KJFK', 'United States', 'John F. Kennedy International Airport', 'New York', 'New York', ''),
('SFO', 'KSFO', 'United States', 'San Francisco International Airport', 'San Francisco', 'California', 'www.flysfo.com'),
('SEA', 'KSEA', 'United States', 'Seattle-Tacoma International Airport', 'Seattle', 'Washington', ''),
('DFW', 'KDFW', 'United States', 'Dallas/Fort Worth International Airport', 'Dallas', 'Texas', ''),
('BOS', 'KBOS', 'United States', 'Logan International Airport', 'Boston', 'Massachusetts', ''),
('LHR', 'EGLL', 'United Kingdom', 'Heathrow Airport', 'London', 'England', 'www.heathrow.com'),
('LGW', 'EGKK', 'United Kingdom', 'Gatwick Airport', 'London', 'England', ''),
('MAN', 'EGCC', 'United Kingdom', 'Manchester Airport', 'Manchester', 'England', ''),
('FRA', 'EDDF', 'Germany', 'Frankfurt Airport', 'Frankfurt', 'Hesse', 'www.frankfurt-airport.com'),
('MUC', 'EDDM', 'Germany', 'Munich Airport', 'Munich', 'Bavaria', 'www.munich-airport.de'),
('CDG', 'LFPG', 'France', 'Charles de Gaulle Airport', 'Paris', 'Ile-de-France', ''),
('AMS', 'EHAM', 'Netherlands', 'Amsterdam Airport Schiphol', 'Amsterdam', 'North Holland', 'www.schiphol.nl'),
('HND', 'RJTT', 'Japan', 'Haneda Airport', 'Tokyo', '', ''),
('NRT', 'RJAA', 'Japan', 'Narita International Airport', 'Narita', 'Chiba', ''),
('YYZ', 'CYYZ', 'Canada', 'Toronto Pearson International Airport', 'Toronto', 'Ontario', ''),
('SYD', 'YSSY', 'Australia', 'Sydney Airport', 'Sydney', 'New South Wales', 'www.sydneyairport.com.au'),
('DXB', 'OMDB', 'United Arab Emirates', 'Dubai International Airport', 'Dubai', '', 'www.dubaiairports.ae'),
('SIN', 'WSSS', 'Singapore', 'Singapore Changi Airport', 'Singapore', '', 'www.changiairport.com');
