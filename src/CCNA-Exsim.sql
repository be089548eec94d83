-- Schema and sample questions of the simulator's database (SQLite, read through the OleDb stand-in).
-- Text compares without regard to case, as Jet does; yes/no columns are BOOLEAN.
-- The columns before the ones read by position (Item(1), Item(2)...) keep their places.

CREATE TABLE tbl_wirelesscontroller_qusans (
    qid INTEGER PRIMARY KEY,
    tblname TEXT COLLATE NOCASE,
    fieldtype TEXT COLLATE NOCASE,
    corans TEXT COLLATE NOCASE,
    userans TEXT COLLATE NOCASE DEFAULT ''
);

CREATE TABLE tbl_wlans (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    wlantype TEXT COLLATE NOCASE,
    wlanprofname TEXT COLLATE NOCASE,
    wlanSSID TEXT COLLATE NOCASE,
    wlanid INTEGER,
    wlanstatus BOOLEAN DEFAULT FALSE,
    radiopolicy TEXT COLLATE NOCASE,
    interfacegroup TEXT COLLATE NOCASE,
    mcastvlanfeature BOOLEAN,
    broadcastssid BOOLEAN,
    layer2security TEXT COLLATE NOCASE,
    macfiltering BOOLEAN,
    wpapolicy BOOLEAN,
    wpa2policy BOOLEAN,
    wpa2encryption TEXT COLLATE NOCASE,
    authkeymgmt TEXT COLLATE NOCASE,
    pskformat TEXT COLLATE NOCASE,
    pskvalue TEXT COLLATE NOCASE,
    qosvalue TEXT COLLATE NOCASE,
    WMMpolicy TEXT COLLATE NOCASE,
    apcac BOOLEAN,
    clientcac BOOLEAN,
    maxallowclient INTEGER,
    layer3security TEXT COLLATE NOCASE,
    radiusauthserv1 TEXT COLLATE NOCASE,
    radiusauthserv2 TEXT COLLATE NOCASE,
    radiusauthserv3 TEXT COLLATE NOCASE,
    radiusaccserv1 TEXT COLLATE NOCASE,
    radiusaccserv2 TEXT COLLATE NOCASE,
    radiusaccserv3 TEXT COLLATE NOCASE,
    ldapserv1 TEXT COLLATE NOCASE,
    ldapserv2 TEXT COLLATE NOCASE,
    ldapserv3 TEXT COLLATE NOCASE,
    radiusauth BOOLEAN,
    radiusacc BOOLEAN,
    localeap BOOLEAN,
    localeapprofname TEXT COLLATE NOCASE,
    sessiontimeout INTEGER,
    qid INTEGER,
    userstatus BOOLEAN,
    AnsCor BOOLEAN
);

CREATE TABLE tbl_layer3sec (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    wlanprofname TEXT COLLATE NOCASE,
    layer3sec TEXT COLLATE NOCASE,
    webpolicy BOOLEAN,
    layer3authentication BOOLEAN,
    layer3passthrough BOOLEAN,
    layer3condwebrequest BOOLEAN,
    layer3splashwebrequest BOOLEAN,
    preauthacl TEXT COLLATE NOCASE,
    overrideglobalconfig BOOLEAN,
    qid INTEGER,
    userstatus BOOLEAN,
    AnsCor BOOLEAN
);

-- Read by position: 1 name, 2 description, 3 protocol.
CREATE TABLE tbl_qosprofile (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    qos_profname TEXT COLLATE NOCASE,
    qos_description TEXT COLLATE NOCASE,
    qos_prottype TEXT COLLATE NOCASE,
    qid INTEGER,
    userstatus BOOLEAN,
    AnsCor BOOLEAN
);

-- Read by position: 1 interface name.
CREATE TABLE tbl_controller_interfacedetails (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    int_name TEXT COLLATE NOCASE,
    vlan_identifier INTEGER,
    ip_add TEXT COLLATE NOCASE,
    net_mask TEXT COLLATE NOCASE,
    gateway TEXT COLLATE NOCASE,
    primarydhcpserver TEXT COLLATE NOCASE,
    secdhcpserver TEXT COLLATE NOCASE,
    qid INTEGER,
    userstatus BOOLEAN,
    AnsCor BOOLEAN
);

-- The three server tables are read by position: 2 server address.
CREATE TABLE tbl_radiusauthentication (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    serv_index INTEGER,
    server_address TEXT COLLATE NOCASE,
    sharedsecretformat TEXT COLLATE NOCASE,
    sharedscrettext TEXT COLLATE NOCASE,
    keywrap BOOLEAN,
    portnum INTEGER,
    serverstatus BOOLEAN,
    supportrfc BOOLEAN,
    servertimeout INTEGER,
    networkuser BOOLEAN,
    management BOOLEAN,
    ipsec BOOLEAN,
    qid INTEGER,
    userstatus BOOLEAN,
    AnsCor BOOLEAN
);

CREATE TABLE tbl_radiusaccounting (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    serv_index INTEGER,
    server_address TEXT COLLATE NOCASE,
    sharedsecretformat TEXT COLLATE NOCASE,
    sharedscrettext TEXT COLLATE NOCASE,
    portnum INTEGER,
    serverstatus BOOLEAN,
    servertimeout INTEGER,
    networkuser BOOLEAN,
    ipsec BOOLEAN
);

CREATE TABLE tbl_ldap (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    serv_index INTEGER,
    server_address TEXT COLLATE NOCASE,
    simple_bind TEXT COLLATE NOCASE,
    user_basedn TEXT COLLATE NOCASE,
    user_attribute TEXT COLLATE NOCASE,
    portnum INTEGER,
    user_object_type TEXT COLLATE NOCASE,
    servertimeout INTEGER,
    serverstatus BOOLEAN
);

-- Local EAP profiles and local net users of a question, with the fields of their New screens.
CREATE TABLE tbl_localeap (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    eapprofname TEXT COLLATE NOCASE,
    leap BOOLEAN,
    eapfast BOOLEAN,
    eaptls BOOLEAN,
    peap BOOLEAN,
    qid INTEGER
);

CREATE TABLE tbl_localnetusers (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    netusername TEXT COLLATE NOCASE,
    netpassword TEXT COLLATE NOCASE,
    netwlanprofile TEXT COLLATE NOCASE,
    netguestuser BOOLEAN,
    netdescription TEXT COLLATE NOCASE,
    qid INTEGER
);

-- One question for each kind of answer that Save & Exit builds, with its correct answer in the same format.
INSERT INTO tbl_wirelesscontroller_qusans (qid, tblname, fieldtype, corans) VALUES
    (1, 'tbl_wlans', 'newwlan', 'Sales#SalesNet'),
    (2, 'tbl_wlans', 'wlanpsk', 'Staff#StaffNet#True#PSK#ASCII#Cisco12345'),
    (3, 'tbl_wlans', 'enabledisable', 'Guest#GuestNet#True'),
    (4, 'tbl_wlans', 'maxclients', 'Corp#CorpNet#25'),
    (5, 'tbl_wlans', 'wlcnoauth', 'Open#OpenNet#None'),
    (6, 'tbl_qosprofile', '', 'platinum#VoIP traffic#802.1p'),
    (7, 'tbl_controller_interfacedetails', '', 'vlan20#20#10.10.20.2#255.255.255.0#10.10.20.1#10.10.1.5#10.10.1.6'),
    (8, 'tbl_radiusauthentication', '', '10.10.1.100#ASCII#Cisco123#True#True#False');

-- Question 3: a disabled WLAN to enable.
INSERT INTO tbl_wlans (wlantype, wlanprofname, wlanSSID, wlanid, wlanstatus, radiopolicy, interfacegroup, mcastvlanfeature,
    broadcastssid, layer2security, macfiltering, wpapolicy, wpa2policy, wpa2encryption, authkeymgmt, pskformat, pskvalue,
    qosvalue, WMMpolicy, apcac, clientcac, maxallowclient, layer3security, radiusauthserv1, radiusauthserv2, radiusauthserv3,
    radiusaccserv1, radiusaccserv2, radiusaccserv3, ldapserv1, ldapserv2, ldapserv3, radiusauth, radiusacc, localeap,
    localeapprofname, sessiontimeout, qid, userstatus, AnsCor) VALUES
    ('WLAN', 'Guest', 'GuestNet', 1, FALSE, 'All', 'Management', FALSE, TRUE, 'WPA+WPA2', FALSE, FALSE, TRUE, 'AES',
     'PSK', 'ASCII', 'Guest12345', 'Silver (best effort)', 'Allowed', FALSE, FALSE, 0, 'None', 'None', 'None', 'None',
     'None', 'None', 'None', 'None', 'None', 'None', FALSE, FALSE, FALSE, ' NA', 0, 3, TRUE, FALSE);
INSERT INTO tbl_layer3sec (wlanprofname, layer3sec, webpolicy, layer3authentication, layer3passthrough, layer3condwebrequest,
    layer3splashwebrequest, preauthacl, overrideglobalconfig, qid, userstatus, AnsCor) VALUES
    ('Guest', 'None', FALSE, FALSE, FALSE, FALSE, FALSE, 'None', FALSE, 3, TRUE, FALSE);

-- Question 6: the controller's QoS profiles, one of them to edit.
INSERT INTO tbl_qosprofile (qos_profname, qos_description, qos_prottype, qid, userstatus, AnsCor) VALUES
    ('bronze', 'For Background', 'NA', 6, TRUE, FALSE),
    ('gold', 'For Video Applications', 'NA', 6, TRUE, FALSE),
    ('platinum', 'For Voice Applications', 'NA', 6, TRUE, FALSE),
    ('silver', 'For Best Effort', 'NA', 6, TRUE, FALSE);

-- Question 7: the management and service-port interfaces, beside which a new one is added.
INSERT INTO tbl_controller_interfacedetails (int_name, vlan_identifier, ip_add, net_mask, gateway, primarydhcpserver,
    secdhcpserver, qid, userstatus, AnsCor) VALUES
    ('management', 0, '192.168.1.1', '255.255.255.0', '192.168.1.254', '192.168.1.10', '0.0.0.0', 7, TRUE, FALSE),
    ('service-port', 0, 'NA', 'NA', 'NA', 'NA', 'NA', 7, TRUE, FALSE);

-- Question 8: one RADIUS authentication server already configured.
INSERT INTO tbl_radiusauthentication (serv_index, server_address, sharedsecretformat, sharedscrettext, keywrap, portnum,
    serverstatus, supportrfc, servertimeout, networkuser, management, ipsec, qid, userstatus, AnsCor) VALUES
    (1, '10.10.1.50', 'ASCII', 'Secret1', FALSE, 1812, TRUE, FALSE, 2, TRUE, TRUE, FALSE, 8, TRUE, FALSE);

-- An accounting and an LDAP server (those tables belong to no question), and question 8's local EAP profiles
-- and net users.
INSERT INTO tbl_radiusaccounting (serv_index, server_address, sharedsecretformat, sharedscrettext, portnum, serverstatus,
    servertimeout, networkuser, ipsec) VALUES
    (1, '10.10.1.51', 'ASCII', 'Secret1', 1813, TRUE, 2, TRUE, FALSE);
INSERT INTO tbl_ldap (serv_index, server_address, simple_bind, user_basedn, user_attribute, portnum, user_object_type,
    servertimeout, serverstatus) VALUES
    (1, '10.10.1.60', 'Anonymous', 'dcexample', 'uid', 389, 'Person', 2, TRUE);
INSERT INTO tbl_localeap (eapprofname, leap, eapfast, eaptls, peap, qid) VALUES
    ('Corp-EAP', FALSE, TRUE, FALSE, TRUE, 8),
    ('Lab-EAP', TRUE, FALSE, TRUE, FALSE, 8);
INSERT INTO tbl_localnetusers (netusername, netpassword, netwlanprofile, netguestuser, netdescription, qid) VALUES
    ('jsmith', 'Staff123', 'Any WLAN', FALSE, 'Staff user', 8),
    ('visitor1', 'Guest123', 'Guest', TRUE, 'Guest user', 8);
