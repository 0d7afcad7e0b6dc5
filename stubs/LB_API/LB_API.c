/* Stand-in for the power sensors' driver (LB_API.dll), which can't be had here: a plain library
   that simulates the attached sensors. It reads them once from the text file that the environment
   variable LB_SENSORS names (see sensors.txt), keeps each sensor's settings in memory and computes
   its readings from the sensor's input power and those settings. Only the functions the harness calls.
   Every function returns a code: 0 or more is success, a negative code a failure. */
#include <arpa/inet.h>
#include <locale.h>
#include <math.h>
#include <netinet/in.h>
#include <stddef.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/socket.h>
#include <sys/stat.h>
#include <unistd.h>

enum { LB_OK = 0, LB_NOT_FOUND = -1, LB_BAD_VALUE = -2, LB_NOT_INITIALIZED = -3, LB_NO_TRIGGER = -4,
       LB_EMPTY_REGISTER = -5, LB_FILE_ERROR = -6, LB_SOCKET_ERROR = -7 };
enum { MAX_SENSORS = 32, MAX_RESPONSE = 16, REGISTERS = 10, DEFAULT_PORT = 5510 };

typedef struct {
    double frequency, averages, units, ohms75, response_enabled, pulse_lower, pulse_middle, pulse_upper,
        cw_reference, offset, offset_enabled, duty_cycle, duty_cycle_enabled, pulse_criteria, auto_pulse,
        anti_aliasing, limit_state, single_limit, single_rule, double_lower, double_upper, double_rule,
        ttl_in_timeout, ttl_in_enabled, ttl_in_inverted, ttl_out_enabled, ttl_out_inverted,
        ext_averaging, ext_averaging_enabled, max_hold_enabled;
    int response_count;
    double response_freq[MAX_RESPONSE], response_db[MAX_RESPONSE];
} Settings;

static const Settings defaults = { .frequency = 1e9, .averages = 1, .pulse_lower = 10, .pulse_middle = 50,
    .pulse_upper = 90, .duty_cycle = 100, .pulse_criteria = 1, .ttl_in_timeout = 1000, .ext_averaging = 10 };

/* The settings kept in a sensor's INI file, by key. */
#define KEY(field) { #field, offsetof(Settings, field) }
static const struct { const char *key; size_t offset; } keys[] = {
    KEY(frequency), KEY(averages), KEY(units), KEY(ohms75), KEY(response_enabled), KEY(pulse_lower),
    KEY(pulse_middle), KEY(pulse_upper), KEY(cw_reference), KEY(offset), KEY(offset_enabled), KEY(duty_cycle),
    KEY(duty_cycle_enabled), KEY(pulse_criteria), KEY(auto_pulse), KEY(anti_aliasing), KEY(limit_state),
    KEY(single_limit), KEY(single_rule), KEY(double_lower), KEY(double_upper), KEY(double_rule),
    KEY(ttl_in_timeout), KEY(ttl_in_enabled), KEY(ttl_in_inverted), KEY(ttl_out_enabled),
    KEY(ttl_out_inverted), KEY(ext_averaging), KEY(ext_averaging_enabled), KEY(max_hold_enabled) };
#define FIELD(settings, i) (*(double *)((char *)(settings) + keys[i].offset))

typedef struct {
    char serial[32], model[32], options[128], firmware[32];
    int address, cal_month, cal_day, cal_year, initialized;
    double power_dbm;
    Settings current, registers[REGISTERS];
    int stored[REGISTERS];
} Sensor;

static Sensor sensors[MAX_SENSORS];
static int sensor_count = -1;

/* The sensors file and the INI files hold numbers with a decimal point, whatever the locale the harness runs
   in: they are read and written in the C locale. Gives the thread's locale before, for uselocale to restore. */
static locale_t use_c_locale(void) {
    static locale_t c;
    if (!c) c = newlocale(LC_ALL_MASK, "C", (locale_t)0);
    return uselocale(c);
}

static void load_sensors(void) {
    const char *path = getenv("LB_SENSORS");
    FILE *f = path ? fopen(path, "r") : NULL;
    char line[512];
    locale_t host = use_c_locale();
    sensor_count = 0;
    while (f && sensor_count < MAX_SENSORS && fgets(line, sizeof line, f)) {
        Sensor *s = &sensors[sensor_count];
        if (line[0] == '#' || sscanf(line, "%31s %d %31s %127s %31s %d-%d-%d %lf", s->serial, &s->address,
                                     s->model, s->options, s->firmware, &s->cal_year, &s->cal_month,
                                     &s->cal_day, &s->power_dbm) != 9)
            continue;
        if (strcmp(s->options, "-") == 0) s->options[0] = 0;
        s->current = defaults;
        sensor_count++;
    }
    if (f) fclose(f);
    uselocale(host);
}

static int count(void) {
    if (sensor_count < 0) load_sensors();
    return sensor_count;
}

static Sensor *by_index(int index) { return index >= 1 && index <= count() ? &sensors[index - 1] : NULL; }

static Sensor *by_address(int address) {
    for (int i = 0; i < count(); i++)
        if (sensors[i].address == address) return &sensors[i];
    return NULL;
}

static Sensor *by_serial(const char *serial) {
    for (int i = 0; serial && i < count(); i++)
        if (strcmp(sensors[i].serial, serial) == 0) return &sensors[i];
    return NULL;
}

static int copy_text(char *to, int size, const char *text) {
    if (!to || size <= (int)strlen(text)) return LB_BAD_VALUE;
    strcpy(to, text);
    return LB_OK;
}

static int valid_address(int address) { return address >= 1 && address <= 255; }

/* Sensors attached */

int LB_SensorCnt(void) { return count(); }

int LB_SensorList(char *list, int size) {
    char rows[MAX_SENSORS * 64] = "";
    for (int i = 0, n = 0; i < count(); i++)
        n += snprintf(rows + n, sizeof rows - n, "%d %d %s\n", i + 1, sensors[i].address, sensors[i].serial);
    return copy_text(list, size, rows) < 0 ? LB_BAD_VALUE : count();
}

int LB_GetOptions_SN(const char *serial, char *options, int size) {
    Sensor *s = by_serial(serial);
    return s ? copy_text(options, size, s->options) : LB_NOT_FOUND;
}

int LB_DriverVersion(char *version, int size) { return copy_text(version, size, "1.0 (stand-in)"); }

int LB_GetFirmwareVersion(int address, char *version, int size) {
    Sensor *s = by_address(address);
    return s ? copy_text(version, size, s->firmware) : LB_NOT_FOUND;
}

int LB_GetSerNo_Addr(int address, char *serial, int size) {
    Sensor *s = by_address(address);
    return s ? copy_text(serial, size, s->serial) : LB_NOT_FOUND;
}

int LB_GetSerNo_Idx(int index, char *serial, int size) {
    Sensor *s = by_index(index);
    return s ? copy_text(serial, size, s->serial) : LB_NOT_FOUND;
}

int LB_GetModelNumber_SN(const char *serial, char *model, int size) {
    Sensor *s = by_serial(serial);
    return s ? copy_text(model, size, s->model) : LB_NOT_FOUND;
}

int LB_GetModelNumber_Idx(int index, char *model, int size) {
    Sensor *s = by_index(index);
    return s ? copy_text(model, size, s->model) : LB_NOT_FOUND;
}

int LB_GetModelNumber_Addr(int address, char *model, int size) {
    Sensor *s = by_address(address);
    return s ? copy_text(model, size, s->model) : LB_NOT_FOUND;
}

int LB_IsSensorConnected_Addr(int address) { return by_address(address) != NULL; }

int LB_IsSensorConnected_SN(const char *serial) { return by_serial(serial) != NULL; }

int LB_GetCalDueDate(int address, int *month, int *day, int *year) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    *month = s->cal_month, *day = s->cal_day, *year = s->cal_year;
    return LB_OK;
}

int LB_SetCalDueDate(int address, int month, int day, int year) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    if (month < 1 || month > 12 || day < 1 || day > 31 || year < 1) return LB_BAD_VALUE;
    s->cal_month = month, s->cal_day = day, s->cal_year = year;
    return LB_OK;
}

int LB_BlinkLED_SN(const char *serial) { return by_serial(serial) ? LB_OK : LB_NOT_FOUND; }
int LB_BlinkLED_Addr(int address) { return by_address(address) ? LB_OK : LB_NOT_FOUND; }
int LB_BlinkLED_Idx(int index) { return by_index(index) ? LB_OK : LB_NOT_FOUND; }

static int index_of(Sensor *s, int *index) {
    if (!s) return LB_NOT_FOUND;
    *index = (int)(s - sensors) + 1;
    return LB_OK;
}

int LB_GetIndex_SN(const char *serial, int *index) { return index_of(by_serial(serial), index); }
int LB_GetIndex_Addr(int address, int *index) { return index_of(by_address(address), index); }

static int address_of(Sensor *s, int *address) {
    if (!s) return LB_NOT_FOUND;
    *address = s->address;
    return LB_OK;
}

int LB_GetAddress_Idx(int index, int *address) { return address_of(by_index(index), address); }
int LB_GetAddress_SN(const char *serial, int *address) { return address_of(by_serial(serial), address); }

static int set_address(Sensor *s, int address) {
    if (!s) return LB_NOT_FOUND;
    if (!valid_address(address)) return LB_BAD_VALUE;
    s->address = address;
    return LB_OK;
}

int LB_SetAddress_SN(const char *serial, int address) { return set_address(by_serial(serial), address); }
int LB_SetAddress_Idx(int index, int address) { return set_address(by_index(index), address); }
int LB_ChangeAddress(int address, int new_address) { return set_address(by_address(address), new_address); }

int LB_WillAddressConflict(int address) { return by_address(address) != NULL; }

int LB_AddressConflictExists(void) {
    for (int i = 0; i < count(); i++)
        for (int j = i + 1; j < count(); j++)
            if (sensors[i].address == sensors[j].address) return 1;
    return 0;
}

/* Measurements */

static int initialize(Sensor *s) {
    if (!s) return LB_NOT_FOUND;
    s->initialized = 1;
    return LB_OK;
}

int LB_InitializeSensor_SN(const char *serial) { return initialize(by_serial(serial)); }
int LB_InitializeSensor_Addr(int address) { return initialize(by_address(address)); }
int LB_InitializeSensor_Idx(int index) { return initialize(by_index(index)); }

static Sensor *measuring(int address, int *rc) {
    Sensor *s = by_address(address);
    *rc = !s ? LB_NOT_FOUND : !s->initialized ? LB_NOT_INITIALIZED : LB_OK;
    return *rc == LB_OK ? s : NULL;
}

/* The response table's correction at a frequency: linear between points, the end values beyond them. */
static double response_at(const Settings *c, double frequency) {
    int n = c->response_count, i = 1;
    if (n == 0) return 0;
    if (frequency <= c->response_freq[0]) return c->response_db[0];
    if (frequency >= c->response_freq[n - 1]) return c->response_db[n - 1];
    while (c->response_freq[i] < frequency) i++;
    return c->response_db[i - 1] + (c->response_db[i] - c->response_db[i - 1]) *
        (frequency - c->response_freq[i - 1]) / (c->response_freq[i] - c->response_freq[i - 1]);
}

/* The sensor's input power as it reads it, in dBm: response and offset applied. */
static double reading_dbm(const Sensor *s) {
    const Settings *c = &s->current;
    return s->power_dbm + (c->response_enabled ? response_at(c, c->frequency) : 0) +
        (c->offset_enabled ? c->offset : 0);
}

/* A power in dBm in the measurement units set; the voltages across 50 ohms, or 75. */
static double in_units(const Settings *c, double dbm) {
    double watts = pow(10, (dbm - 30) / 10), volts = sqrt(watts * (c->ohms75 ? 75 : 50));
    switch ((int)c->units) {
    case 1: return dbm - 30;                 /* DBW */
    case 2: return dbm - 60;                 /* DBKW */
    case 3: return 20 * log10(volts * 1e6);  /* DBUV */
    case 4: return 20 * log10(volts * 1e3);  /* DBMV */
    case 5: return 20 * log10(volts);        /* DBV */
    case 6: return watts;                    /* W */
    case 7: return volts;                    /* V */
    case 8: return dbm - c->cw_reference;    /* DBREL */
    default: return dbm;                     /* DBM */
    }
}

/* Pass (1) or fail (0) of a reading against the limits in force. */
static int passes(const Settings *c, double v) {
    double limit = c->single_limit, lower = c->double_lower, upper = c->double_upper;
    if (c->limit_state == 1) switch ((int)c->single_rule) {
        case 0: return v < limit;
        case 1: return v <= limit;
        case 2: return v > limit;
        default: return v >= limit;
        }
    if (c->limit_state == 2) switch ((int)c->double_rule) {
        case 0: return v > lower && v < upper;
        case 1: return v >= lower && v <= upper;
        case 2: return v < lower || v > upper;
        default: return v <= lower || v >= upper;
        }
    return 1;
}

int LB_MeasureCW_PF(int address, double *power, int *pass_fail) {
    int rc;
    Sensor *s = measuring(address, &rc);
    if (!s) return rc;
    *power = in_units(&s->current, reading_dbm(s));
    *pass_fail = passes(&s->current, *power);
    return LB_OK;
}

int LB_MeasureCW(int address, double *power) {
    int pass_fail;
    return LB_MeasureCW_PF(address, power, &pass_fail);
}

/* A steady signal: peak and average are its power; while the duty cycle is enabled, the pulse power is the
   average raised by 10*log10(100/duty cycle) dB. */
int LB_MeasurePulse_PF(int address, double *pulse, double *peak, double *average, double *duty_cycle,
                       int *pass_fail) {
    int rc;
    Sensor *s = measuring(address, &rc);
    if (!s) return rc;
    const Settings *c = &s->current;
    double dbm = reading_dbm(s);
    *duty_cycle = c->duty_cycle_enabled ? c->duty_cycle : 100;
    *pulse = in_units(c, dbm + 10 * log10(100 / *duty_cycle));
    *peak = *average = in_units(c, dbm);
    *pass_fail = passes(c, *pulse);
    return LB_OK;
}

int LB_MeasurePulse(int address, double *pulse, double *peak, double *average, double *duty_cycle) {
    int pass_fail;
    return LB_MeasurePulse_PF(address, pulse, peak, average, duty_cycle, &pass_fail);
}

int LB_MeasureBurst_DBM(int address, int delay_us, int time_us, int external_trigger, double *peak,
                        double *average, double *minimum) {
    int rc;
    Sensor *s = measuring(address, &rc);
    if (!s) return rc;
    if (delay_us < 0 || time_us <= 0) return LB_BAD_VALUE;
    if (external_trigger && !s->current.ttl_in_enabled) return LB_NO_TRIGGER;
    *peak = *average = *minimum = reading_dbm(s);
    return LB_OK;
}

/* Settings kept per sensor: a Set checks and stores, a Get reads back. */
#define SETTING(name, field, type, valid)                                         \
    int LB_Set##name(int address, type v) {                                       \
        Sensor *s = by_address(address);                                          \
        if (!s) return LB_NOT_FOUND;                                              \
        if (!(valid)) return LB_BAD_VALUE;                                        \
        s->current.field = v;                                                     \
        return LB_OK;                                                             \
    }                                                                             \
    int LB_Get##name(int address, type *v) {                                      \
        Sensor *s = by_address(address);                                          \
        if (!s) return LB_NOT_FOUND;                                              \
        *v = (type)s->current.field;                                              \
        return LB_OK;                                                             \
    }
#define STATE(name, field) SETTING(name, field, int, v == 0 || v == 1)

SETTING(Frequency, frequency, double, v > 0)
SETTING(Averages, averages, int, v >= 1)
SETTING(MeasurementPowerUnits, units, int, v >= 0 && v <= 8)
STATE(75OhmsEnabled, ohms75)
STATE(ResponseEnabled, response_enabled)
SETTING(CWReference, cw_reference, double, 1)
SETTING(Offset, offset, double, 1)
STATE(OffsetEnabled, offset_enabled)
SETTING(DutyCyclePerCent, duty_cycle, double, v > 0 && v <= 100)
STATE(DutyCycleEnabled, duty_cycle_enabled)
SETTING(PulseCriteria, pulse_criteria, double, v > 0)
STATE(AutoPulseEnabled, auto_pulse)
STATE(AntiAliasing, anti_aliasing)
SETTING(LimitEnabled, limit_state, int, v >= 0 && v <= 2)
SETTING(TTLTriggerInTimeOut, ttl_in_timeout, int, v >= 0)
STATE(TTLTriggerInEnabled, ttl_in_enabled)
STATE(TTLTriggerInInverted, ttl_in_inverted)
STATE(TTLTriggerOutEnabled, ttl_out_enabled)
STATE(TTLTriggerOutInverted, ttl_out_inverted)
SETTING(ExtendedAveraging, ext_averaging, int, v >= 1)
STATE(ExtendedAveragingEnabled, ext_averaging_enabled)
STATE(MaxHoldEnabled, max_hold_enabled)

int LB_GetResponse(int address, double *frequencies, double *corrections, int size, int *count) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    if (size < s->current.response_count) return LB_BAD_VALUE;
    *count = s->current.response_count;
    memcpy(frequencies, s->current.response_freq, *count * sizeof(double));
    memcpy(corrections, s->current.response_db, *count * sizeof(double));
    return LB_OK;
}

/* A table of at most MAX_RESPONSE points, its frequencies positive and rising. */
int LB_SetResponse(int address, const double *frequencies, const double *corrections, int count) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    if (count < 0 || count > MAX_RESPONSE) return LB_BAD_VALUE;
    for (int i = 0; i < count; i++)
        if (frequencies[i] <= (i ? frequencies[i - 1] : 0)) return LB_BAD_VALUE;
    s->current.response_count = count;
    memcpy(s->current.response_freq, frequencies, count * sizeof(double));
    memcpy(s->current.response_db, corrections, count * sizeof(double));
    return LB_OK;
}

int LB_GetPulseReference(int address, double *lower, double *middle, double *upper) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    *lower = s->current.pulse_lower, *middle = s->current.pulse_middle, *upper = s->current.pulse_upper;
    return LB_OK;
}

int LB_SetPulseReference(int address, double lower, double middle, double upper) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    if (lower < 0 || lower >= middle || middle >= upper || upper > 100) return LB_BAD_VALUE;
    s->current.pulse_lower = lower, s->current.pulse_middle = middle, s->current.pulse_upper = upper;
    return LB_OK;
}

int LB_SetSingleSidedLimit(int address, double limit, int rule) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    if (rule < 0 || rule > 3) return LB_BAD_VALUE;
    s->current.single_limit = limit, s->current.single_rule = rule;
    return LB_OK;
}

int LB_GetSingleSidedLimit(int address, double *limit, int *rule) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    *limit = s->current.single_limit, *rule = (int)s->current.single_rule;
    return LB_OK;
}

int LB_SetDoubleSidedLimit(int address, double lower, double upper, int rule) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    if (lower > upper || rule < 0 || rule > 3) return LB_BAD_VALUE;
    s->current.double_lower = lower, s->current.double_upper = upper, s->current.double_rule = rule;
    return LB_OK;
}

int LB_GetDoubleSidedLimit(int address, double *lower, double *upper, int *rule) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    *lower = s->current.double_lower, *upper = s->current.double_upper, *rule = (int)s->current.double_rule;
    return LB_OK;
}

/* The stand-in's extended averaging and max hold keep no running values: a steady signal has none to reset. */
int LB_ResetExtendedAveraging(int address) { return by_address(address) ? LB_OK : LB_NOT_FOUND; }
int LB_ResetMaxHold(int address) { return by_address(address) ? LB_OK : LB_NOT_FOUND; }

/* Store, recall and the INI file */

int LB_IsDeviceInUse_SN(const char *serial) {
    Sensor *s = by_serial(serial);
    return s && s->initialized;
}

int LB_IsDeviceInUse_Addr(int address) {
    Sensor *s = by_address(address);
    return s && s->initialized;
}

int LB_Store(int address, int reg) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    if (reg < 1 || reg > REGISTERS) return LB_BAD_VALUE;
    s->registers[reg - 1] = s->current;
    s->stored[reg - 1] = 1;
    return LB_OK;
}

int LB_Recall(int address, int reg) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    if (reg < 1 || reg > REGISTERS) return LB_BAD_VALUE;
    if (!s->stored[reg - 1]) return LB_EMPTY_REGISTER;
    s->current = s->registers[reg - 1];
    return LB_OK;
}

int LB_ResetRegStates(int address) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    memset(s->stored, 0, sizeof s->stored);
    return LB_OK;
}

int LB_ResetCurrentState(int address) {
    Sensor *s = by_address(address);
    if (!s) return LB_NOT_FOUND;
    s->current = defaults;
    return LB_OK;
}

static void ini_name(const Sensor *s, char *name) { sprintf(name, "%s.ini", s->serial); }

int LB_WriteStateToINI(int address) {
    Sensor *s = by_address(address);
    char name[64];
    if (!s) return LB_NOT_FOUND;
    ini_name(s, name);
    FILE *f = fopen(name, "w");
    if (!f) return LB_FILE_ERROR;
    locale_t host = use_c_locale();
    fprintf(f, "[%s]\n", s->serial);
    for (size_t i = 0; i < sizeof keys / sizeof keys[0]; i++)
        fprintf(f, "%s=%.17g\n", keys[i].key, FIELD(&s->current, i));
    fprintf(f, "response=");
    for (int i = 0; i < s->current.response_count; i++)
        fprintf(f, "%s%.17g,%.17g", i ? ";" : "", s->current.response_freq[i], s->current.response_db[i]);
    fprintf(f, "\n");
    uselocale(host);
    return fclose(f) == 0 ? LB_OK : LB_FILE_ERROR;
}

int LB_ReadStateFromINI(int address) {
    Sensor *s = by_address(address);
    char name[64], line[1024], *value;
    if (!s) return LB_NOT_FOUND;
    ini_name(s, name);
    FILE *f = fopen(name, "r");
    if (!f) return LB_FILE_ERROR;
    locale_t host = use_c_locale();
    Settings c = defaults;
    while (fgets(line, sizeof line, f)) {
        if (!(value = strchr(line, '='))) continue;
        *value++ = 0;
        for (size_t i = 0; i < sizeof keys / sizeof keys[0]; i++)
            if (strcmp(line, keys[i].key) == 0) FIELD(&c, i) = atof(value);
        for (int n; strcmp(line, "response") == 0 && c.response_count < MAX_RESPONSE &&
                    sscanf(value, "%lf,%lf%n", &c.response_freq[c.response_count],
                           &c.response_db[c.response_count], &n) == 2;
             value += n + (value[n] == ';'))
            c.response_count++;
    }
    fclose(f);
    uselocale(host);
    s->current = c;
    return LB_OK;
}

/* The driver's socket: a listening TCP socket on the loopback address. No protocol is spoken over it. */
int LB_StartSocket(const char *path, const char *socket_text) {
    struct stat st;
    char *end;
    long port = socket_text ? strtol(socket_text, &end, 10) : DEFAULT_PORT;
    if (path && (stat(path, &st) != 0 || !S_ISDIR(st.st_mode))) return LB_BAD_VALUE;
    if (socket_text && (!*socket_text || *end || port < 1 || port > 65535)) return LB_BAD_VALUE;
    struct sockaddr_in where = { .sin_family = AF_INET, .sin_port = htons((unsigned short)port),
                                 .sin_addr.s_addr = htonl(INADDR_LOOPBACK) };
    int fd = socket(AF_INET, SOCK_STREAM, 0);
    if (fd < 0) return LB_SOCKET_ERROR;
    if (bind(fd, (struct sockaddr *)&where, sizeof where) != 0 || listen(fd, 4) != 0) {
        close(fd);
        return LB_SOCKET_ERROR;
    }
    return LB_OK; /* fd stays open: the socket listens until the harness ends */
}
