-- The Preferences page's data on PostgreSQL (stand-in for the product's SQL Server database):
-- the schema and the seed data of a fresh install with three accounts.
-- Loaded into an empty database with: psql -v ON_ERROR_STOP=1 -f src/schema.sql

-- System-wide settings: one row.
CREATE TABLE system_settings (
    forms_based_authentication boolean NOT NULL,
    forms_password_policy integer NOT NULL,         -- password_strength_policies.policy_id
    nested_password_lists boolean NOT NULL,
    scramble_pad_min_pin_length integer NOT NULL,
    mobile_access_pin_code_length integer NOT NULL,
    mobile_access_enabled boolean NOT NULL,
    be_auto_logout_after_close boolean NOT NULL,
    be_auto_logout_idle integer NOT NULL,            -- minutes; 0: no system-wide idle logout
    hide_authentication_options text NOT NULL,       -- option codes joined by ':'; '' hides none
    hide_2fa_secrets boolean NOT NULL,
    ad_anonymous_enabled boolean NOT NULL,
    passive_node boolean NOT NULL,
    base_color text NOT NULL,
    background_color text NOT NULL
);

CREATE TABLE password_strength_policies (
    policy_id integer PRIMARY KEY,
    policy_name text NOT NULL,
    calculation_weightings text NOT NULL,            -- 'length;numbers;casing;symbols', summing to 100
    minimum_lower_case_characters integer NOT NULL,
    minimum_numeric_characters integer NOT NULL,
    minimum_symbol_characters integer NOT NULL,
    minimum_upper_case_characters integer NOT NULL,
    preferred_password_length integer NOT NULL,
    requires_upper_and_lower_case boolean NOT NULL,
    password_strength_compliance integer NOT NULL,   -- lowest score a password may have
    compliance_mandatory boolean NOT NULL
);

CREATE TABLE password_list_templates (
    password_list_template_id integer PRIMARY KEY,
    password_list text NOT NULL,
    description text NOT NULL,
    image_file_name text NOT NULL                    -- '' : the default key bullet
);

-- An account policy locks settings: field_no is the field's place (0-34) in the session's
-- UserAccountPolicyValues, value the value it locks the setting to. Fields the page reads:
-- 0 PasswordVisibility, 1 AutoGeneratePasswords, 2 EnableSearchStickiness, 3 ShowActionsToolbar,
-- 4 UserCultureInfo, 5 AuthenticationOption, 6 UserBaseColor, 7 UserBackgroundColor,
-- 14 SortPasswordListGrids, 21 SortHomeFolderGrids, 22 MobileHomePage, 23 MobileMaxRecords,
-- 24/25 flags for DefaultPasswordListTemplate/...Permissions whose values are fields 26/27,
-- 29 CollapseTree, 30 HideNodes, 31 NavTreeNodeLimit, 32 PasswordsLoadOnDemand,
-- 33 HostsNavTreeNodeLimit, 34 HostsLoadOnDemand.
CREATE TABLE account_policies (
    account_policy_id integer PRIMARY KEY,
    policy_name text NOT NULL
);

CREATE TABLE account_policy_values (
    account_policy_id integer NOT NULL REFERENCES account_policies,
    field_no integer NOT NULL CHECK (field_no BETWEEN 0 AND 34),
    value text NOT NULL,
    PRIMARY KEY (account_policy_id, field_no)
);

-- One row per account. user_id is the sign-in name as the web server passes it: DOMAIN\name for
-- an AD account, a bare name for a local account. Preferences are kept as the page's control
-- values (text).
CREATE TABLE users (
    user_id text PRIMARY KEY,
    account_policy_id integer REFERENCES account_policies,
    site_id integer NOT NULL DEFAULT 0,
    hp_password_list_id text NOT NULL DEFAULT '',
    password_visibility text NOT NULL DEFAULT 'False',
    auto_generate_passwords text NOT NULL DEFAULT 'True',
    user_culture_info text NOT NULL DEFAULT '',
    show_actions_toolbar text NOT NULL DEFAULT '1',
    default_password_list_template text NOT NULL DEFAULT '0',
    enable_search_stickiness text NOT NULL DEFAULT 'True',
    authentication_option text NOT NULL DEFAULT '-1',
    mobile_home_page text NOT NULL DEFAULT 'P',
    mobile_max_records text NOT NULL DEFAULT '50',
    securid_user_id text NOT NULL DEFAULT '',
    temp_pin_code_email_address text NOT NULL DEFAULT '',
    sort_password_list_grids text NOT NULL DEFAULT '',
    sort_home_folder_grids text NOT NULL DEFAULT '',
    default_password_list_template_permissions text NOT NULL DEFAULT '0',
    authanvil_username text NOT NULL DEFAULT '',
    base_color text NOT NULL DEFAULT '',
    background_color text NOT NULL DEFAULT '',
    duo_username text NOT NULL DEFAULT '',
    be_auto_logout_after_close text NOT NULL DEFAULT 'False',
    be_auto_logout_idle text NOT NULL DEFAULT '0',
    safenet_username text NOT NULL DEFAULT '',
    collapse_tree text NOT NULL DEFAULT 'False',
    hide_nodes text NOT NULL DEFAULT 'False',
    radius_username text NOT NULL DEFAULT '',
    nav_tree_node_limit text NOT NULL DEFAULT '1000',
    hosts_nav_tree_node_limit text NOT NULL DEFAULT '1000',
    passwords_load_on_demand text NOT NULL DEFAULT 'False',
    hosts_load_on_demand text NOT NULL DEFAULT 'False',
    default_rsl text NOT NULL DEFAULT 'False',
    rdp_keyboard text NOT NULL DEFAULT '0',
    otp_type text NOT NULL DEFAULT '0',
    totp_time_step text NOT NULL DEFAULT '30',
    totp_clock_drift text NOT NULL DEFAULT '0',
    hotp_user_counter text NOT NULL DEFAULT '0',
    hotp_otp_digits text NOT NULL DEFAULT '6',
    yubi_type text NOT NULL DEFAULT '0',
    yubi_totp_time_step text NOT NULL DEFAULT '30',
    yubi_totp_clock_drift text NOT NULL DEFAULT '0',
    yubi_hotp_user_counter text NOT NULL DEFAULT '0',
    yubi_hotp_otp_digits text NOT NULL DEFAULT '6',
    separate_password text NOT NULL DEFAULT '',
    scramble_pad_pin text NOT NULL DEFAULT '',
    mobile_access_pin text NOT NULL DEFAULT '',
    otp_secret_key text NOT NULL DEFAULT '',
    yubi_secret_key text NOT NULL DEFAULT '',
    google_tf_secret_key bytea,                      -- raw key bytes; NULL: none
    forms_password text NOT NULL DEFAULT '',
    forms_password_history text NOT NULL DEFAULT '', -- every forms password set, joined by '¿'
    forms_password_strength integer NOT NULL DEFAULT 0
);

-- Accounts allowed to use the browser extension.
CREATE TABLE browser_extension_permissions (
    user_id text PRIMARY KEY REFERENCES users
);

CREATE TABLE browser_extension_ignored_urls (
    setting_id serial PRIMARY KEY,
    user_id text NOT NULL REFERENCES users,
    url text NOT NULL,
    site_id integer NOT NULL DEFAULT 0,
    system_wide boolean NOT NULL DEFAULT false
);

-- Features an account is granted, by feature name.
CREATE TABLE feature_permissions (
    feature_name text NOT NULL,
    user_id text NOT NULL REFERENCES users,
    PRIMARY KEY (feature_name, user_id)
);

-- Seed data: a fresh install (AD sign-in, mobile access on, no hidden options) and three accounts.
INSERT INTO password_strength_policies VALUES
    (1, 'Default Policy', '40;20;20;20', 1, 1, 1, 1, 12, true, 75, true);

INSERT INTO system_settings VALUES
    (false, 1, false, 4, 6, true, false, 0, '', false, false, false, '#3C6E9F', '#FFFFFF');

INSERT INTO password_list_templates VALUES
    (1, 'Standard Shared List', 'Shared password list for team credentials', ''),
    (2, 'Private List', 'Private password list for one user', ''),
    (3, 'Network Devices', 'Routers, switches and firewalls', '');

INSERT INTO account_policies VALUES (1, 'Restricted Users');
INSERT INTO account_policy_values VALUES
    (1, 0, 'False'),      -- PasswordVisibility: Mask
    (1, 3, '2'),          -- ShowActionsToolbar: Top
    (1, 22, 'L'),         -- MobileHomePage: Password List Search
    (1, 24, 'True'),      -- DefaultPasswordListTemplate is locked ...
    (1, 26, '2'),         -- ... to Private List
    (1, 31, '500');       -- NavTreeNodeLimit

INSERT INTO users (user_id, user_culture_info, sort_password_list_grids, authentication_option,
                   base_color, background_color, mobile_max_records, default_password_list_template,
                   otp_type, otp_secret_key, scramble_pad_pin, mobile_access_pin)
    VALUES ('CORP\ajones', 'en-US', 'Title', '0', '#2E7D32', '#F1F8E9', '25', '1',
            '0', 'JBSWY3DPEHPK3PXPJBSWY3DPEHPK3PXP', '2468', '135790');
INSERT INTO users (user_id, forms_password, forms_password_history, forms_password_strength)
    VALUES ('bsmith', 'Welcome#2024a', 'Welcome#2024a', 100);
INSERT INTO users (user_id, account_policy_id) VALUES ('CORP\cpolicy', 1);

INSERT INTO browser_extension_permissions VALUES ('CORP\ajones'), ('bsmith');
INSERT INTO browser_extension_ignored_urls (user_id, url) VALUES
    ('CORP\ajones', 'https://intranet.corp.example'),
    ('CORP\ajones', 'https://wiki.corp.example');

INSERT INTO feature_permissions VALUES
    ('Remote Session Credential Permissions', 'CORP\ajones'),
    ('Remote Session Credential Permissions', 'CORP\cpolicy');
